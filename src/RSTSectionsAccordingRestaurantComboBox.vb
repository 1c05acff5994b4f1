''' <summary>The restaurants' sections, each shown with its restaurant's name, ordered by restaurant.</summary>
Public Class RSTSectionsAccordingRestaurantComboBox
    Inherits MNCommonLibrary.MNComboBox

    Public Sub New()
        QueryStatment = "SELECT s.ID, CONCAT(r.NameA, ' - ', s.NameA) AS SectionName FROM rstSection s INNER JOIN rstRestaurant r ON r.ID = s.rstRestaurant_ID ORDER BY r.NameA, s.NameA"
    End Sub
End Class
