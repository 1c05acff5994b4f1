' Stand-in for the maker's MNReport. No printer is to be had: a report is written to a text file.
Imports System.IO

Namespace MNReport
    Public Class ReportHeader
        Public ReadOnly Title As String

        Public Sub New(ByVal title As String)
            Me.Title = title
        End Sub
    End Class

    Public Class Footer
        Public ReadOnly Text As String

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class GridReport
        ''' <summary>Writes grid's visible columns and rows between header and footer; tells the path.</summary>
        Public Shared Sub Print(ByVal grid As DataGridView, ByVal header As ReportHeader, ByVal footer As Footer)
            Dim columns = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim lines As New List(Of String) From {header.Title, String.Join(vbTab, columns.Select(Function(c) c.HeaderText))}
            For Each row As DataGridViewRow In grid.Rows
                If Not row.IsNewRow Then lines.Add(String.Join(vbTab, columns.Select(Function(c) row.Cells(c.Index).FormattedValue)))
            Next
            lines.Add(footer.Text)
            Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "report-" & Date.Now.ToString("yyyyMMddHHmmss") & ".txt")
            File.WriteAllLines(path, lines)
            MessageBox.Show(path, header.Title)
        End Sub
    End Class
End Namespace
