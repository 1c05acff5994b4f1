' Lists restaurant table actions that match a set of filter fields and lets the user print the
' list, change its columns or view one action as text. The view button passes seventeen control
' values, by position, to a stored-procedure call. The resulting table is bound to ActionsGrid,
' which every other handler then reads. When the grid builds its columns, it raises an event that
' fixes the order and width of the known ones. Printing and opening an action use whatever the
' grid holds at that moment, so nothing is printed or shown until a view has filled it.
Imports MNCommonLibrary
Imports SharedLibrary
Imports MNAccounting
Imports MNReport
Imports MNSecurity
Imports MNDatabaseManagement.MNDatabase
Imports System.Data.SqlClient
Imports CSLibrary.CSText
Imports CSLibrary.CSDataGrid
Imports System.Data.Odbc
Partial Public Class RSTTableActionProccessForm
    Inherits MNCommonLibrary.MNForm

#Region "Private Members"
    ''' <summary>
    ''' Declared without WithEvents, so its Click reaches mnuOpenAction_Click only through an
    ''' AddHandler call.
    ''' </summary>
    Friend mnuOpenAction As MNMenuItem
    ''' <summary>
    ''' Rebuilt on every print, so it holds only the header and footer of the most recent print.
    ''' </summary>
    Private gReportHeader As ReportHeader
    Private gReportFooter As Footer

    ''' <summary>
    ''' The question marks are positional placeholders matched to the call's arguments by order
    ''' alone, so the seventeen marks must stay in step with the seventeen values passed in
    ''' btnView_Click.
    ''' </summary>
    Private Const cQueryStatment As String = _
    "EXEC sprHandleTableAction ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"


#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Runs cQueryStatment with the seventeen filter values in the procedure's order, DBNull for an
    ''' empty field, and shows the actions in ActionsGrid.
    ''' </summary>
    Private Sub btnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Reordering or dropping an argument here does not raise an error; it silently sends a
        ' value to the wrong procedure parameter. For example, swapping the two edit-date boxes
        ' would filter with the range reversed.
        ActionsGrid.DataSource = GetTable(GetCommand(cQueryStatment, FromCodeTextBox.Value, ToCodeTextBox.Value, _
            FromEditDateDateBox.Value, ToEditDateDateBox.Value, FromEditTimeTimeBox.Value, ToEditTimeTimeBox.Value, _
            TableLookup.Value, ActionTypeCheckedListBox.Value, ColorComboBox.Value, FromActionDateDateBox.Value, _
            ToActionDateDateBox.Value, FromActionTimeTimeBox.Value, ToActionTimeTimeBox.Value, _
            FromDurationTimeBox.Value, ToDurationTimeBox.Value, clSeLevels.Value, txtAddress.Value))
    End Sub

    ''' <summary>Prints the rows shown in ActionsGrid, headed by the screen's caption and footed by the date.</summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        gReportHeader = New ReportHeader(Text)
        ' The footer text is the current date and time at the moment of printing, in the machine's
        ' default format.
        gReportFooter = New Footer(Date.Now.ToString())
        GridReport.Print(ActionsGrid, gReportHeader, gReportFooter)
    End Sub

    Private Sub btnColumns_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColumns.Click
        ActionsGrid.ShowColumnsDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>Shows the selected action, column by column; does nothing when no row is selected.</summary>
    Private Sub mnuOpenAction_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim row As DataGridViewRow = ActionsGrid.CurrentRow
        ' CurrentRow is Nothing when the grid is empty or has no current cell, such as before the
        ' first view.
        If row Is Nothing Then Return
        ' Ordering by DisplayIndex makes the lines follow the on-screen column order even after
        ' the user rearranges columns. Hidden columns are left out. A cell with no formatted value
        ' still yields its header followed by a colon.
        MessageBox.Show(String.Join(vbCrLf, From column In ActionsGrid.Columns.Cast(Of DataGridViewColumn)() _
            Where column.Visible Order By column.DisplayIndex _
            Select column.HeaderText & ": " & CStr(row.Cells(column.Index).FormattedValue)), Text)
    End Sub

    ''' <summary>
    ''' Sets the order and width of the result columns, code first. Any column not named below
    ''' keeps the grid's default order and width.
    ''' </summary>
    Private Sub ActionsGrid_PreparingGeneratedColumnStyles(ByVal sender As Object, ByVal e As SharedLibrary.SLDataGrid.DefaultColumnSettingsCollection) Handles ActionsGrid.PreparingGeneratedColumnStyles
        Dim its As SLDataGrid.DefaultColumnSettings
        Dim key As String

        For Each its In e
            ' Both sides are lowercased, so the match ignores case; "RSTTACODE" and "rsttaCode"
            ' land in the same branch.
            key = its.MappingName.ToLower

            ' The seven known columns take orders 0 to 6 in sequence, each with a fixed width in
            ' pixels; for example, rsttaTable_ID_value gets order 1 and width 110. A new column
            ' needs an order that is not already taken.
            If (key = "rsttaCode".ToLower) Then
                its.Order = 0
                its.Width = 50

            ElseIf (key = "rsttaTable_ID_value".ToLower) Then
                its.Order = 1
                its.Width = 110

            ElseIf (key = "rsttaTableActionType_ID_value".ToLower) Then
                its.Order = 2
                its.Width = 90

            ElseIf (key = "rsttaActionDate".ToLower) Then
                its.Order = 3
                its.Width = 70

            ElseIf (key = "rsttaActionTime".ToLower) Then
                its.Order = 4
                its.Width = 60

            ElseIf (key = "rsttaDuration".ToLower) Then
                its.Order = 5
                its.Width = 60

            ElseIf (key = "rsttaAddress".ToLower) Then
                its.Order = 6
                its.Width = 120
            End If
        Next
    End Sub
#End Region

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created no container-owned components, so the
        ' null check avoids an exception on close.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs whether or not disposing is true, so it releases the form's own
        ' handle in both cases.
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents pbxSeLevel As MNCommonLibrary.MNDataGridPictureBox
    Friend WithEvents FromCodeTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents CodeControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToCodeTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents lblToCode As MNCommonLibrary.MNControlLabel
    Friend WithEvents FromEditDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents lblFromEditDate As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToEditDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents lblToEditDate As MNCommonLibrary.MNControlLabel
    Friend WithEvents FromEditTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents lblFromEditTime As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToEditTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents lblToEditTime As MNCommonLibrary.MNControlLabel
    ''' <summary>
    ''' Its Value is the seventh argument of the view call.
    ''' </summary>
    Friend WithEvents TableLookup As MNRestaurant.RSTAllTablesLookup
    Friend WithEvents lblTable As MNCommonLibrary.MNControlLabel
    Friend WithEvents lblColor As MNCommonLibrary.MNControlLabel
    Friend WithEvents ColorComboBox As MNCommonLibrary.MNColorComboBox
    Friend WithEvents lblFromActionDate As MNCommonLibrary.MNControlLabel
    Friend WithEvents lblFromActionTime As MNCommonLibrary.MNControlLabel
    Friend WithEvents lblFromDuration As MNCommonLibrary.MNControlLabel
    Friend WithEvents FromActionDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents FromActionTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents FromDurationTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents ToActionDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents lblToActionDate As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToActionTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents lblToActionTime As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToDurationTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents lblToDuration As MNCommonLibrary.MNControlLabel
    Friend WithEvents btnClose As MNCommonLibrary.MNActionButton
    Friend WithEvents btnPrint As MNCommonLibrary.MNButton
    Friend WithEvents btnView As MNCommonLibrary.MNButton
    Friend WithEvents btnColumns As MNCommonLibrary.MNButton
    Friend WithEvents ActionsGrid As MNCommonLibrary.MNDataGrid
    ''' <summary>
    ''' Its Value is the sixteenth argument of the view call.
    ''' </summary>
    Friend WithEvents clSeLevels As MNCommonLibrary.MNSecurityLevelCheckedListBox
    Friend WithEvents lblSeLevels As MNCommonLibrary.MNControlLabel
    Friend WithEvents GroupBox1 As MNCommonLibrary.MNGroupBox
    Friend WithEvents GroupBox2 As MNCommonLibrary.MNGroupBox
    Friend WithEvents GroupBox3 As MNCommonLibrary.MNGroupBox
    ''' <summary>
    ''' Its Value is the seventeenth and last argument of the view call.
    ''' </summary>
    Friend WithEvents txtAddress As MNCommonLibrary.MNTextBox
    Friend WithEvents lblAddress As MNCommonLibrary.MNControlLabel
    Friend WithEvents GroupBox4 As MNCommonLibrary.MNGroupBox
    Friend WithEvents lblActionTypes As MNCommonLibrary.MNControlLabel
    ''' <summary>
    ''' Its Value is the eighth argument of the view call.
    ''' </summary>
    Friend WithEvents ActionTypeCheckedListBox As MNRestaurant.RSTTableActionTypeCheckListBox
    Friend WithEvents dgActionTypeComboBox As MNRestaurant.RSTTableActionTypeComboBox
    Friend WithEvents dgTableLookup As MNRestaurant.RSTAllTablesLookup

End Class
