''' <summary>The table action types, one to pick.</summary>
Public Class RSTTableActionTypeComboBox
    Inherits MNCommonLibrary.MNComboBox

    Public Sub New()
        QueryStatment = "SELECT ID, NameA FROM rstTableActionType ORDER BY ID"
    End Sub
End Class
