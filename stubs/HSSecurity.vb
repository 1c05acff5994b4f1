' Stand-in for the maker's HSSecurity: the users' combo, filled from its QueryStatment.
Namespace HSSecurity
    Public Class SeUserComboBox
        Inherits MNCommonLibrary.MNComboBox
        Public ShowAllUsers As Boolean
    End Class
End Namespace
