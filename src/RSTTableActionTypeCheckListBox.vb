''' <summary>The table action types, several to check.</summary>
Public Class RSTTableActionTypeCheckListBox
    Inherits MNCommonLibrary.MNCheckedListBox

    Public Sub New()
        QueryStatment = "SELECT ID, NameA FROM rstTableActionType ORDER BY ID"
    End Sub
End Class
