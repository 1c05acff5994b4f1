Partial Class RSTTableActionProccessForm
    Inherits MNCommonLibrary.MNForm

    Friend WithEvents imcSeLevels As MNCommonLibrary.MNImageContainer
    Friend WithEvents DGDuration As MNCommonLibrary.MNTimeBox
    Friend WithEvents MnTimeBox1 As MNCommonLibrary.MNTimeBox
    Friend WithEvents MnTimeBox2 As MNCommonLibrary.MNTimeBox
    Friend WithEvents cmActions As MNCommonLibrary.MNContextMenu
End Class
