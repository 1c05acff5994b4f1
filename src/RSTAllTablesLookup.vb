''' <summary>Every table of every section, shown with its section; Value is the picked table's ID.</summary>
Public Class RSTAllTablesLookup
    Inherits MNCommonLibrary.MNComboBox

    Public Sub New()
        QueryStatment = "SELECT t.ID, CONCAT(s.NameA, ' - ', t.Number) AS TableName FROM rstTable t INNER JOIN rstSection s ON s.ID = t.rstSection_ID ORDER BY s.NameA, t.Number"
    End Sub
End Class
