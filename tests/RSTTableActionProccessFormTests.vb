Imports MNRestaurant

Public Class RSTTableActionProccessFormTests
    ''' <summary>
    ''' Shows the form before the filter runs so its controls exist and can take values, then clicks
    ''' View so the grid is loaded with those values; the caller owns the returned form and must
    ''' dispose it.
    ''' </summary>
    Private Shared Function Viewed(ByVal filter As Action(Of RSTTableActionProccessForm)) As RSTTableActionProccessForm
        Dim form As New RSTTableActionProccessForm()
        form.Show()
        filter(form)
        form.btnView.PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' Joins the rsttaCode cell of every grid row in grid order, so rows 101 and 103 give "101,103"
    ''' and an empty grid gives an empty string; the form is disposed before returning.
    ''' </summary>
    Private Shared Function Codes(ByVal filter As Action(Of RSTTableActionProccessForm)) As String
        Using form As RSTTableActionProccessForm = Viewed(filter)
            Return String.Join(",", form.ActionsGrid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells("rsttaCode").Value))
        End Using
    End Function

    <Fact()> Public Sub ViewListsTheActionsOfTheCheckedTypes()
        Using form As RSTTableActionProccessForm = Viewed(Sub(f) f.ActionTypeCheckedListBox.SetItemChecked(1, True))
            ' Comparing two arrays checks the code and the shown type text of the first row in one
            ' assertion.
            Assert.Equal({102, "طلب"}, {form.ActionsGrid.Rows(0).Cells("rsttaCode").Value, form.ActionsGrid.Rows(0).Cells("rsttaTableActionType_ID_value").Value})
            Assert.Equal(1, form.ActionsGrid.Rows.Count)
            Assert.Equal(6, form.ActionsGrid.Columns("rsttaAddress").DisplayIndex)
        End Using
    End Sub

    ''' <summary>Each field alone, so that a field sent in another's place lists other rows.</summary>
    <Fact()> Public Sub EachFilterNarrowsByItsOwnParameter()
        ' With no filter field set, all three codes are listed, and each line below is read
        ' against "101,102,103".
        Assert.Equal("101,102,103", Codes(Sub(f) f.txtAddress.Text = ""))
        ' The From and To pairs give different row sets for the same value (from 102 keeps 102 and
        ' 103, to 102 keeps 101 and 102), so a From value passed as a To parameter fails the test.
        Assert.Equal("102,103", Codes(Sub(f) f.FromCodeTextBox.Text = "102"))
        Assert.Equal("101,102", Codes(Sub(f) f.ToCodeTextBox.Text = "102"))
        Assert.Equal("102,103", Codes(Sub(f) f.FromEditDateDateBox.Text = "2026-12-02"))
        Assert.Equal("101,102", Codes(Sub(f) f.ToEditDateDateBox.Text = "2026-12-02"))
        Assert.Equal("102", Codes(Sub(f) f.FromEditTimeTimeBox.Text = "10:30"))
        Assert.Equal("101,103", Codes(Sub(f) f.ToEditTimeTimeBox.Text = "10:30"))
        Assert.Equal("102", Codes(Sub(f) f.TableLookup.Value = 2))
        ' Checking types 0 and 2 together lists the union of their rows, the opposite of the
        ' single type 1 checked in ViewListsTheActionsOfTheCheckedTypes.
        Assert.Equal("101,103", Codes(Sub(f) Array.ForEach({0, 2}, Sub(i) f.ActionTypeCheckedListBox.SetItemChecked(i, True))))
        Assert.Equal("102", Codes(Sub(f) f.ColorComboBox.Value = System.Drawing.Color.Green.ToArgb()))
        Assert.Equal("101,102", Codes(Sub(f) f.FromActionDateDateBox.Text = "2026-12-05"))
        Assert.Equal("101,103", Codes(Sub(f) f.ToActionDateDateBox.Text = "2026-12-05"))
        Assert.Equal("102", Codes(Sub(f) f.FromActionTimeTimeBox.Text = "12:30"))
        Assert.Equal("101,103", Codes(Sub(f) f.ToActionTimeTimeBox.Text = "12:30"))
        Assert.Equal("101,102", Codes(Sub(f) f.FromDurationTimeBox.Text = "00:30"))
        Assert.Equal("103", Codes(Sub(f) f.ToDurationTimeBox.Text = "00:30"))
        Assert.Equal("101", Codes(Sub(f) f.clSeLevels.SetItemChecked(1, True)))
        Assert.Equal("101,103", Codes(Sub(f) f.txtAddress.Text = "شارع"))
    End Sub

    <Fact()> Public Sub PrintWritesTheShownRows()
        Using form As RSTTableActionProccessForm = Viewed(Sub(f) f.ToCodeTextBox.Text = "102")
            ' The single item returned for the Print click is read as a file path; with rows 101
            ' and 102 shown the file has five lines, with the tab-separated rows at indexes 2 and
            ' 3.
            Dim lines() As String = IO.File.ReadAllLines(Answer(AddressOf form.btnPrint.PerformClick).Single())
            Assert.Equal({form.Text, "5"}, {lines(0), lines.Length.ToString()})
            Assert.StartsWith("101" & vbTab & "الصالة - 1" & vbTab & "حجز", lines(2))
            Assert.StartsWith("102", lines(3))
        End Using
    End Sub

    <Fact()> Public Sub AHiddenColumnLeavesGridAndReport()
        Using form As RSTTableActionProccessForm = Viewed(Sub(f) f.txtAddress.Text = "")
            ' The column's grid index is reused as the item index in the dialog's CheckedListBox,
            ' which only works while the dialog lists columns in grid index order.
            Dim address As Integer = form.ActionsGrid.Columns("rsttaAddress").Index
            Answer(AddressOf form.btnColumns.PerformClick, Sub(dialog) DirectCast(dialog.Controls(0), CheckedListBox).SetItemChecked(address, False))
            Assert.False(form.ActionsGrid.Columns(address).Visible)
            ' The printed report must drop the hidden column's values, not just the grid.
            Assert.DoesNotContain("شارع", IO.File.ReadAllText(Answer(AddressOf form.btnPrint.PerformClick).Single()))
        End Using
    End Sub

    <Fact()> Public Sub OpenActionShowsTheSelectedAction()
        Using form As New RSTTableActionProccessForm()
            form.Show()
            ' Before View loads any rows, opening an action returns nothing.
            Assert.Empty(Answer(AddressOf form.mnuOpenAction.PerformClick))
            form.btnView.PerformClick()
            ' Setting the current cell picks the row that Open Action reports.
            form.ActionsGrid.CurrentCell = form.ActionsGrid.Rows(1).Cells("rsttaCode")
            Dim shown As String = Answer(AddressOf form.mnuOpenAction.PerformClick).Single()
            Assert.Contains("102", shown)
            Assert.Contains("طريق الملكة 7", shown)
        End Using
    End Sub

    <Fact()> Public Sub CloseClosesTheScreen()
        ' No Using here, since the test expects Close to dispose the form.
        Dim form As New RSTTableActionProccessForm()
        form.Show()
        form.btnClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
