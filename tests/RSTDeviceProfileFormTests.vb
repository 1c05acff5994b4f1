Imports MNCommonLibrary
Imports MNDatabaseManagement.MNDatabase
Imports MNRestaurant

Public Class RSTDeviceProfileFormTests
    Private Shared Function Binder(ByVal form As Form) As MNDataBinder
        ' Showing the form creates its controls, and the bar loads its Table and first row only
        ' then; Single throws unless the form holds exactly one MNDataBinder directly.
        form.Show()
        Return form.Controls.OfType(Of MNDataBinder)().Single()
    End Function

    Private Shared Function Count(ByVal statement As String, ByVal value As Object) As Integer
        Return CInt(GetCommand(statement, value).ExecuteScalar())
    End Function

    <Fact()> Public Sub SavesAProfileWithASectionAndReadsItBack()
        ' The code differs from run to run, so the count at the end matches only this run's
        ' profile.
        Dim code As String = "D" & Date.Now.Ticks Mod 100000000
        Using form As New RSTDeviceProfileForm()
            Dim bar As MNDataBinder = Binder(form)
            ' Position -1 empties the bound fields, so Save inserts a new profile instead of
            ' updating one.
            bar.MoveTo(-1)
            form.CodeTextBox.Text = code
            form.NameTextBox.Text = "جهاز الصالة"
            form.PasswordTextBox.Text = "secret"
            form.cboUserName.Value = 2
            form.cboPOSType.Value = 2
            Dim section As DataGridViewRow = form.SectionsGrid.Rows(form.SectionsGrid.Rows.Add())
            ' Combo columns are named with "_value" and hold display text; CellValue maps the text
            ' back to the section's ID when saving.
            section.Cells("rstdpsSection_ID_value").Value = "المطعم الرئيسي - الصالة"
            section.Cells("rstdpsTableNumbers").Value = "1,2"
            ' CellValue converts this text to the column's type, and the check below expects
            ' December 1, so the test relies on a month-first culture.
            section.Cells("rstdpsFromDateTime").Value = "12/1/2026"
            Assert.True(bar.Save())
        End Using
        Using form As New RSTDeviceProfileForm()
            Dim bar As MNDataBinder = Binder(form)
            ' The test takes the saved profile to be the last row of the query.
            bar.MoveTo(bar.Table.Rows.Count - 1)
            Assert.Equal({code, "جهاز الصالة", "secret", "salem", "توصيل"}, {form.CodeTextBox.Text, form.NameTextBox.Text, form.PasswordTextBox.Text, form.cboUserName.Text, form.cboPOSType.Text})
            Assert.Equal({"المطعم الرئيسي - الصالة", "1,2"}, {form.SectionsGrid.Rows(0).Cells("rstdpsSection_ID_value").Value, form.SectionsGrid.Rows(0).Cells("rstdpsTableNumbers").Value})
            ' This checks the database itself: exactly one section row, its text mapped back to
            ' Section_ID 1 and its date stored as 2026-12-01.
            Assert.Equal(1, Count("SELECT COUNT(*) FROM rstDeviceProfileSection s JOIN rstDeviceProfile p ON p.ID = s.rstDeviceProfile_id WHERE p.Code = ? AND p.Password = 'secret' AND s.Section_ID = 1 AND s.FromDateTime = '2026-12-01'", code))
        End Using
    End Sub

    <Fact()> Public Sub RefusesToSaveWithoutACode()
        Using form As New RSTDeviceProfileForm()
            Dim bar As MNDataBinder = Binder(form)
            bar.MoveTo(-1)
            form.NameTextBox.Text = "no code"
            Dim saved As Boolean = True
            ' Save shows one message box and Answer closes it; the message names the field through
            ' its AccessibleName, which a caption label gives.
            Assert.Contains("Code", Answer(Sub() saved = bar.Save()).Single())
            Assert.False(saved)
            ' The refused save must not have written a row.
            Assert.Equal(0, Count("SELECT COUNT(*) FROM rstDeviceProfile WHERE NameA = ?", "no code"))
        End Using
    End Sub

    <Fact()> Public Sub OrdersTheSectionColumnsAndHidesRowOrder()
        Using form As New RSTDeviceProfileForm()
            Binder(form)
            Dim columns As DataGridViewColumnCollection = form.SectionsGrid.Columns
            Assert.Equal({0, 130}, {columns("rstdpsSection_ID_value").DisplayIndex, columns("rstdpsSection_ID_value").Width})
            Assert.False(columns("rstdpsRowOrder").Visible)
        End Using
    End Sub

    <Fact()> Public Sub DeletesAProfileWithItsSections()
        ' These rows go straight into the database, bypassing the form, which must then load the
        ' profile as its last row with one section.
        GetCommand("INSERT INTO rstDeviceProfile (Code) VALUES ('DEL')").ExecuteNonQuery()
        Dim id As Integer = CInt(GetCommand("SELECT LAST_INSERT_ID()").ExecuteScalar())
        GetCommand("INSERT INTO rstDeviceProfileSection (rstDeviceProfile_id, Section_ID) VALUES (?, 2)", id).ExecuteNonQuery()
        Using form As New RSTDeviceProfileForm()
            Dim bar As MNDataBinder = Binder(form)
            bar.MoveTo(bar.Table.Rows.Count - 1)
            ' The grid holds the section rows that the master's ShowRow fetched for the current
            ' profile.
            Assert.Equal(1, DirectCast(form.SectionsGrid.DataSource, DataTable).Rows.Count)
            bar.Delete()
        End Using
        ' The sum is 0 only if Delete removed both the profile and its section rows.
        Assert.Equal(0, Count("SELECT COUNT(*) FROM rstDeviceProfile WHERE ID = ?", id) + Count("SELECT COUNT(*) FROM rstDeviceProfileSection WHERE rstDeviceProfile_id = ?", id))
    End Sub
End Class
