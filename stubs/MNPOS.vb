' Stand-in for the maker's MNPOS: the POS types' combo (no art is to be had: no images).
Namespace MNPOS
    Public Class PSPosTypeComboBox
        Inherits MNCommonLibrary.MNComboBox
        Public ImageSize As Size

        Public Sub New()
            QueryStatment = "SELECT ID, NameA FROM posType ORDER BY ID"
        End Sub
    End Class
End Namespace
