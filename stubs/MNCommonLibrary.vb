' Stand-in for the maker's MNCommonLibrary controls: only the members that MNRestaurant calls.
' No art is to be had, so images stay blank.
Imports System.ComponentModel
Imports SharedLibrary
Imports MNDatabaseManagement.MNDatabase

Namespace MNCommonLibrary

    Public Class MNForm
        Inherits Form

        Public WriteOnly Property Caption() As DualStrings
            Set(ByVal value As DualStrings)
                Text = value.ToString()
            End Set
        End Property
    End Class

    Public Class MNControlLabel
        Inherits Label

        ''' <summary>The field it captions, which takes the caption (set first) as its AccessibleName.</summary>
        Public WriteOnly Property Control() As Control
            Set(ByVal value As Control)
                value.AccessibleName = Text
            End Set
        End Property

        Public WriteOnly Property Caption() As DualStrings
            Set(ByVal value As DualStrings)
                Text = value.ToString()
            End Set
        End Property
    End Class

    Public Class MNGroupBox
        Inherits GroupBox

        Public WriteOnly Property Caption() As DualStrings
            Set(ByVal value As DualStrings)
                Text = value.ToString()
            End Set
        End Property
    End Class

    Public Class MNButton
        Inherits Button

        Public WriteOnly Property Caption() As DualStrings
            Set(ByVal value As DualStrings)
                Text = value.ToString()
            End Set
        End Property
    End Class

    Public Class MNActionButton
        Inherits MNButton
    End Class

    Public Class MNContextMenu
        Inherits ContextMenu
    End Class

    Public Class MNMenuItem
        Inherits MenuItem

        Public WriteOnly Property Caption() As DualStrings
            Set(ByVal value As DualStrings)
                Text = value.ToString()
            End Set
        End Property
    End Class

    Public Class MNImageContainer
        Inherits Component
    End Class

    Public Class MNGridHosting
        Private ReadOnly mOwner As Object

        Public Sub New(ByVal owner As Object)
            mOwner = owner
        End Sub

        Public WriteOnly Property HostGrid() As MNDataGrid
            Set(ByVal value As MNDataGrid)
                value.HostedControls.Add(mOwner)
            End Set
        End Property
    End Class

    Public Class MNTextBox
        Inherits TextBox
        Public ReadOnly Binding As New SLDataBindingBase(Me), GridHosting As New MNGridHosting(Me)
        Public Caption As DualStrings

        Public Property Value() As Object
            Get
                Return If(Text = "", DBNull.Value, CObj(Text))
            End Get
            Set(ByVal value As Object)
                Text = If(IsDBNull(value), "", CStr(value))
            End Set
        End Property
    End Class

    ''' <summary>A date typed as text; Value is DBNull when empty.</summary>
    Public Class MNDateBox
        Inherits MNTextBox

        Public Overridable Shadows ReadOnly Property Value() As Object
            Get
                Return If(Text = "", DBNull.Value, CObj(CDate(Text)))
            End Get
        End Property
    End Class

    ''' <summary>A time of day or a duration typed as text; Value is a TimeSpan, DBNull when empty.</summary>
    Public Class MNTimeBox
        Inherits MNDateBox

        Public Overrides ReadOnly Property Value() As Object
            Get
                Return If(Text = "", DBNull.Value, CObj(TimeSpan.Parse(Text)))
            End Get
        End Property
    End Class

    Public Class MNCheckBox
        Inherits CheckBox
        Public ReadOnly Binding As New SLDataBindingBase(Me), GridHosting As New MNGridHosting(Me)

        Public Property Caption() As DualStrings
            Get
                Return New DualStrings(Text, Text)
            End Get
            Set(ByVal value As DualStrings)
                Text = value.ToString()
            End Set
        End Property

        Public Property Value() As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property
    End Class

    ''' <summary>Picks one row of QueryStatment (ID, text, image id); Value is its ID, DBNull when none.</summary>
    Public Class MNComboBox
        Inherits ComboBox
        Implements ISupportInitialize
        Public ReadOnly Binding As New SLDataBindingBase(Me), GridHosting As New MNGridHosting(Me)
        Public Caption As DualStrings
        Public QueryStatment As String
        Protected mTable As DataTable

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public Function Table() As DataTable
            If mTable Is Nothing Then mTable = GetTable(GetCommand(QueryStatment))
            Return mTable
        End Function

        Public Property Value() As Object
            Get
                Fill()
                Return If(SelectedIndex < 0, DBNull.Value, SelectedValue)
            End Get
            Set(ByVal value As Object)
                Fill()
                SelectedIndex = -1
                If Not IsDBNull(value) Then SelectedValue = value
            End Set
        End Property

        Private Sub Fill()
            If DataSource IsNot Nothing Then Return
            DisplayMember = Table.Columns(1).ColumnName
            ValueMember = Table.Columns(0).ColumnName
            DataSource = Table()
            SelectedIndex = -1
        End Sub

        Protected Overrides Sub OnCreateControl()
            Fill()
            MyBase.OnCreateControl()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The named colours; Value is the picked colour's ARGB, DBNull when none.</summary>
    Public Class MNColorComboBox
        Inherits MNComboBox

        Public Sub New()
            mTable = New DataTable()
            mTable.Columns.Add("ID", GetType(Integer))
            mTable.Columns.Add("Name")
            For Each known As KnownColor In [Enum].GetValues(GetType(KnownColor))
                If Not Color.FromKnownColor(known).IsSystemColor Then mTable.Rows.Add(Color.FromKnownColor(known).ToArgb(), known.ToString())
            Next
        End Sub
    End Class

    ''' <summary>Checks rows of QueryStatment (ID, text); Value is their IDs joined by commas, DBNull when none.</summary>
    Public Class MNCheckedListBox
        Inherits CheckedListBox
        Public QueryStatment As String

        Protected Overrides Sub OnCreateControl()
            Dim table As DataTable = GetTable(GetCommand(QueryStatment))
            DisplayMember = table.Columns(1).ColumnName
            DataSource = table
            MyBase.OnCreateControl()
        End Sub

        Public ReadOnly Property Value() As Object
            Get
                Dim ids() As String = CheckedItems.Cast(Of DataRowView)().Select(Function(row) row(0).ToString()).ToArray()
                Return If(ids.Length = 0, DBNull.Value, CObj(String.Join(",", ids)))
            End Get
        End Property
    End Class

    Public Class MNSecurityLevelCheckedListBox
        Inherits MNCheckedListBox

        Public Sub New()
            QueryStatment = "SELECT ID, NameA FROM SeLevels ORDER BY ID"
        End Sub
    End Class

    Public Class MNDataGridPictureBox
        Inherits PictureBox
        Public ReadOnly Binding As New SLDataBindingBase(Me), GridHosting As New MNGridHosting(Me)
        Public Caption As DualStrings
        Public ImageContainer As MNImageContainer
    End Class

    ''' <summary>
    ''' The record bar, bound to the controls whose Binding.DataBinder it is. The query's first
    ''' column is the row's key, UniqueTableName's key column is ID. As a grid's GridBinder, it holds
    ''' the grid's rows of its MasterDataBinder's record.
    ''' </summary>
    Public Class MNDataBinder
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public ReadOnly Bindings As New List(Of SLDataBindingBase)
        Public ReadOnly DatabaseSideCommitter As New SLDatabaseSideCommitter()
        Public DisplayName, ParentMenuAlternativeCaption As DualStrings
        Public TimeStampColumnName, ForiegnKeyName As DualColumns
        Public ParentMenuItemPermission, QueryStatment, UniqueTableName As String
        Public ShowActionButton As Boolean
        Public Table As DataTable
        Public Position As Integer
        Friend Grid As MNDataGrid
        Private ReadOnly mDetails As New List(Of MNDataBinder)

        Public WriteOnly Property MasterDataBinder() As MNDataBinder
            Set(ByVal value As MNDataBinder)
                value.mDetails.Add(Me)
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            AddButton("|<", Sub() MoveTo(0))
            AddButton("<", Sub() MoveTo(Math.Max(0, Position - 1)))
            AddButton(">", Sub() MoveTo(Position + 1))
            AddButton(">|", Sub() MoveTo(Table.Rows.Count - 1))
            If ShowActionButton Then
                AddButton(New DualStrings("جديد", "New").ToString(), Sub() MoveTo(-1))
                AddButton(New DualStrings("حفظ", "Save").ToString(), Sub() Save())
                AddButton(New DualStrings("حذف", "Delete").ToString(), AddressOf Delete)
            End If
            Reload(Nothing)
        End Sub

        Private Sub AddButton(ByVal text As String, ByVal click As Action)
            Dim button As New Button() With {.Text = text, .Width = 60, .Margin = New Padding(1)}
            AddHandler button.Click, Sub() click()
            Controls.Add(button)
        End Sub

        ''' <summary>Shows the row at position; -1 is a new, empty record.</summary>
        Public Sub MoveTo(ByVal position As Integer)
            Me.Position = If(position < 0, -1, Math.Min(position, Table.Rows.Count - 1))
            ShowRow()
        End Sub

        Public Function Key() As Object
            Return If(Position < 0 OrElse Position >= Table.Rows.Count, DBNull.Value, Table.Rows(Position)(0))
        End Function

        Private Sub ShowRow()
            For Each binding As SLDataBindingBase In Bindings
                binding.Owner.Value = If(IsDBNull(Key()), DBNull.Value, Table.Rows(Position)(binding.ReadColumnName))
            Next
            For Each detail As MNDataBinder In mDetails
                detail.Table = GetTable(GetCommand("SELECT * FROM (" & detail.QueryStatment & ") q WHERE " & detail.ForiegnKeyName.ReadColumnName & " = ?", Key()))
                detail.Grid.DataSource = detail.Table
            Next
        End Sub

        ''' <summary>Reads QueryStatment again and shows the row whose key is key, else the first.</summary>
        Public Sub Reload(ByVal key As Object)
            Table = GetTable(GetCommand(QueryStatment))
            MoveTo(Math.Max(0, Table.Rows.Cast(Of DataRow)().ToList().FindIndex(Function(row) row(0).Equals(key))))
        End Sub

        ''' <summary>Refuses while a NotNull field is empty; else writes the record and its grids' rows.</summary>
        Public Function Save() As Boolean
            For Each binding As SLDataBindingBase In Bindings
                If binding.Attributes = SLDataBindingBase.BindingAttributeEnum.NotNull AndAlso IsDBNull(binding.Owner.Value) Then
                    MessageBox.Show(New DualStrings("يجب إدخال ", "Enter a value for ").ToString() & binding.Owner.AccessibleName)
                    Return False
                End If
            Next
            Dim savedKey As Object = WriteRow(Key(), Bindings.Select(Function(b) b.WriteColumnName).ToList(), Bindings.Select(Function(b) b.Owner.Value).ToList())
            For Each detail As MNDataBinder In mDetails
                detail.SaveRows(savedKey)
            Next
            Reload(savedKey)
            Return True
        End Function

        ''' <summary>Deletes the record's rows in the grids, then the record.</summary>
        Public Sub Delete()
            For Each detail As MNDataBinder In mDetails
                GetCommand("DELETE FROM " & detail.UniqueTableName & " WHERE " & detail.ForiegnKeyName.WriteColumnName & " = ?", Key()).ExecuteNonQuery()
            Next
            GetCommand("DELETE FROM " & UniqueTableName & " WHERE ID = ?", Key()).ExecuteNonQuery()
            Reload(Nothing)
        End Sub

        ''' <summary>Writes the grid's rows under the master's key and deletes the rows it no longer shows.</summary>
        Private Sub SaveRows(ByVal masterKey As Object)
            Grid.EndEdit()
            Dim kept As New List(Of Object)
            Dim columns As List(Of String) = Grid.HostedControls.Select(Function(c) CStr(c.Binding.WriteColumnName)).ToList()
            columns.Add(ForiegnKeyName.WriteColumnName)
            For Each row As DataGridViewRow In Grid.Rows
                If row.IsNewRow Then Continue For
                Dim values As List(Of Object) = Grid.HostedControls.Select(Function(c) Grid.CellValue(row, c)).ToList()
                values.Add(masterKey)
                kept.Add(WriteRow(If(row.Tag, DBNull.Value), columns, values))
            Next
            For Each row As DataRow In Table.Rows
                If Not kept.Contains(row(0)) Then GetCommand("DELETE FROM " & UniqueTableName & " WHERE ID = ?", row(0)).ExecuteNonQuery()
            Next
        End Sub

        ''' <summary>INSERTs (key DBNull) or UPDATEs one row of UniqueTableName; returns its ID.</summary>
        Private Function WriteRow(ByVal key As Object, ByVal columns As List(Of String), ByVal values As List(Of Object)) As Object
            If IsDBNull(key) Then
                GetCommand("INSERT INTO " & UniqueTableName & " (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", columns.Select(Function(c) "?")) & ")", values.ToArray()).ExecuteNonQuery()
                Return CInt(GetCommand("SELECT LAST_INSERT_ID()").ExecuteScalar())
            End If
            values.Add(key)
            GetCommand("UPDATE " & UniqueTableName & " SET " & String.Join(", ", columns.Select(Function(c) c & " = ?")) & " WHERE ID = ?", values.ToArray()).ExecuteNonQuery()
            Return key
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Shows its DataSource (a DataTable) in columns generated once: from the controls it hosts,
    ''' else as text, but for the key and the foreign key. A combo's cells hold its texts.
    ''' </summary>
    Public Class MNDataGrid
        Inherits DataGridView

        Public ReadOnly GridBinder As New MNDataBinder()
        Public ReadOnly HostedControls As New List(Of Object)
        Public HiddenColumnNames() As String = {}
        Public BufferedRowsCount As Integer
        Private mTable As DataTable

        Public Event PreparingGeneratedColumnStyles(ByVal sender As Object, ByVal e As SLDataGrid.DefaultColumnSettingsCollection)

        Public Sub New()
            GridBinder.Grid = Me
        End Sub

        Public Shadows Property DataSource() As Object
            Get
                Return mTable
            End Get
            Set(ByVal value As Object)
                mTable = value
                Rows.Clear()
                If Columns.Count = 0 Then GenerateColumns()
                For Each dataRow As DataRow In mTable.Rows
                    Dim row As DataGridViewRow = Rows(Rows.Add())
                    row.Tag = dataRow(0)
                    For Each column As DataGridViewColumn In Columns
                        If column.DataPropertyName = "" Then Continue For
                        Dim cell As Object = dataRow(column.DataPropertyName)
                        row.Cells(column.Index).Value = If(TypeOf column.Tag Is MNComboBox, Lookup(column.Tag.Table(), cell, 0), cell)
                    Next
                Next
            End Set
        End Property

        ''' <summary>The value of host's cell in row for the database: a combo's ID; DBNull when empty.</summary>
        Public Function CellValue(ByVal row As DataGridViewRow, ByVal host As Object) As Object
            Dim column As DataGridViewColumn = Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Tag Is host)
            Dim value As Object = row.Cells(column.Index).Value
            If TypeOf host Is MNComboBox Then Return Lookup(host.Table(), value, 1)
            If value Is Nothing OrElse value.ToString() = "" Then Return DBNull.Value
            Return Convert.ChangeType(value, mTable.Columns(column.DataPropertyName).DataType)
        End Function

        ''' <summary>The other column of table's row whose column index holds value.</summary>
        Private Shared Function Lookup(ByVal table As DataTable, ByVal value As Object, ByVal index As Integer) As Object
            Dim row As DataRow = table.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) r(index).Equals(value))
            Return If(row Is Nothing, DBNull.Value, row(1 - index))
        End Function

        Private Sub GenerateColumns()
            Dim settings As New SLDataGrid.DefaultColumnSettingsCollection()
            Dim generated As New List(Of DataGridViewColumn)
            For Each dataColumn As DataColumn In mTable.Columns
                Dim name As String = dataColumn.ColumnName
                Dim host As Object = HostedControls.Find(Function(c) c.Binding.ReadColumnName = name)
                Dim column As DataGridViewColumn = New DataGridViewTextBoxColumn()
                If host Is Nothing Then
                    If dataColumn.Ordinal = 0 OrElse (GridBinder.ForiegnKeyName IsNot Nothing AndAlso name = GridBinder.ForiegnKeyName.ReadColumnName) Then Continue For
                    column.Visible = Not HiddenColumnNames.Contains(name)
                ElseIf TypeOf host Is MNComboBox Then
                    column = New DataGridViewComboBoxColumn()
                    DirectCast(column, DataGridViewComboBoxColumn).Items.AddRange(DirectCast(host, MNComboBox).Table().Rows.Cast(Of DataRow)().Select(Function(r) r(1)).ToArray())
                ElseIf TypeOf host Is MNCheckBox Then
                    column = New DataGridViewCheckBoxColumn()
                ElseIf TypeOf host Is MNDataGridPictureBox Then
                    column = New DataGridViewImageColumn()
                End If
                column.Tag = host
                column.Name = name & If(TypeOf column Is DataGridViewComboBoxColumn, "_value", "")
                column.HeaderText = If(host Is Nothing, name, host.Caption.ToString())
                If Not TypeOf column Is DataGridViewImageColumn Then column.DataPropertyName = name
                generated.Add(column)
                settings.Add(New SLDataGrid.DefaultColumnSettings() With {.MappingName = column.Name, .Width = column.Width})
            Next
            RaiseEvent PreparingGeneratedColumnStyles(Me, settings)
            For Each setting As SLDataGrid.DefaultColumnSettings In settings.OrderBy(Function(s) s.Order)
                generated(settings.IndexOf(setting)).Width = setting.Width
                Columns.Add(generated(settings.IndexOf(setting)))
            Next
        End Sub

        ''' <summary>A right click makes the cell under the mouse current.</summary>
        Protected Overrides Sub OnCellMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
            If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then CurrentCell = Rows(e.RowIndex).Cells(e.ColumnIndex)
            MyBase.OnCellMouseDown(e)
        End Sub

        ''' <summary>A small dialog that shows or hides the grid's columns.</summary>
        Public Sub ShowColumnsDialog()
            Dim list As New CheckedListBox() With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            For Each column As DataGridViewColumn In Columns
                list.Items.Add(column.HeaderText, column.Visible)
            Next
            AddHandler list.ItemCheck, Sub(sender, e) Columns(e.Index).Visible = (e.NewValue = CheckState.Checked)
            Using dialog As New Form() With {.Text = New DualStrings("الأعمدة", "Columns").ToString()}
                dialog.Controls.Add(list)
                dialog.ShowDialog(FindForm())
            End Using
        End Sub
    End Class

End Namespace
