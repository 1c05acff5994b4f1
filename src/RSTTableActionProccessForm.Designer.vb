<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RSTTableActionProccessForm
    Inherits MNCommonLibrary.MNForm

    Public Sub New()
        InitializeComponent()
        AddHandler mnuOpenAction.Click, AddressOf mnuOpenAction_Click
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New MNCommonLibrary.MNGroupBox()
        Me.GroupBox3 = New MNCommonLibrary.MNGroupBox()
        Me.GroupBox2 = New MNCommonLibrary.MNGroupBox()
        Me.GroupBox4 = New MNCommonLibrary.MNGroupBox()
        Me.FromCodeTextBox = New MNCommonLibrary.MNTextBox()
        Me.CodeControlLabel = New MNCommonLibrary.MNControlLabel()
        Me.ToCodeTextBox = New MNCommonLibrary.MNTextBox()
        Me.lblToCode = New MNCommonLibrary.MNControlLabel()
        Me.FromEditDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.lblFromEditDate = New MNCommonLibrary.MNControlLabel()
        Me.ToEditDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.lblToEditDate = New MNCommonLibrary.MNControlLabel()
        Me.FromEditTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblFromEditTime = New MNCommonLibrary.MNControlLabel()
        Me.ToEditTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblToEditTime = New MNCommonLibrary.MNControlLabel()
        Me.TableLookup = New MNRestaurant.RSTAllTablesLookup()
        Me.lblTable = New MNCommonLibrary.MNControlLabel()
        Me.ColorComboBox = New MNCommonLibrary.MNColorComboBox()
        Me.lblColor = New MNCommonLibrary.MNControlLabel()
        Me.FromActionDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.lblFromActionDate = New MNCommonLibrary.MNControlLabel()
        Me.FromActionTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblFromActionTime = New MNCommonLibrary.MNControlLabel()
        Me.FromDurationTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblFromDuration = New MNCommonLibrary.MNControlLabel()
        Me.ToActionDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.lblToActionDate = New MNCommonLibrary.MNControlLabel()
        Me.ToActionTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblToActionTime = New MNCommonLibrary.MNControlLabel()
        Me.ToDurationTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblToDuration = New MNCommonLibrary.MNControlLabel()
        Me.clSeLevels = New MNCommonLibrary.MNSecurityLevelCheckedListBox()
        Me.lblSeLevels = New MNCommonLibrary.MNControlLabel()
        Me.txtAddress = New MNCommonLibrary.MNTextBox()
        Me.lblAddress = New MNCommonLibrary.MNControlLabel()
        Me.ActionTypeCheckedListBox = New MNRestaurant.RSTTableActionTypeCheckListBox()
        Me.lblActionTypes = New MNCommonLibrary.MNControlLabel()
        Me.btnView = New MNCommonLibrary.MNButton()
        Me.btnPrint = New MNCommonLibrary.MNButton()
        Me.btnColumns = New MNCommonLibrary.MNButton()
        Me.btnClose = New MNCommonLibrary.MNActionButton()
        Me.ActionsGrid = New MNCommonLibrary.MNDataGrid()
        Me.dgTableLookup = New MNRestaurant.RSTAllTablesLookup()
        Me.dgActionTypeComboBox = New MNRestaurant.RSTTableActionTypeComboBox()
        Me.DGEditTime = New MNCommonLibrary.MNTimeBox()
        Me.DGActionTime = New MNCommonLibrary.MNTimeBox()
        Me.DGDuration = New MNCommonLibrary.MNTimeBox()
        Me.pbxSeLevel = New MNCommonLibrary.MNDataGridPictureBox()
        Me.imcSeLevels = New MNCommonLibrary.MNImageContainer()
        Me.cmActions = New MNCommonLibrary.MNContextMenu()
        Me.mnuOpenAction = New MNCommonLibrary.MNMenuItem()
        Me.SuspendLayout()
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.FromCodeTextBox, Me.CodeControlLabel, Me.ToCodeTextBox, Me.lblToCode, Me.FromEditDateDateBox, Me.lblFromEditDate, Me.ToEditDateDateBox, Me.lblToEditDate, Me.FromEditTimeTimeBox, Me.lblFromEditTime, Me.ToEditTimeTimeBox, Me.lblToEditTime})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(336, 168)
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.FromActionDateDateBox, Me.lblFromActionDate, Me.FromActionTimeTimeBox, Me.lblFromActionTime, Me.FromDurationTimeBox, Me.lblFromDuration, Me.ToActionDateDateBox, Me.lblToActionDate, Me.ToActionTimeTimeBox, Me.lblToActionTime, Me.ToDurationTimeBox, Me.lblToDuration})
        Me.GroupBox3.Location = New System.Drawing.Point(348, 8)
        Me.GroupBox3.Size = New System.Drawing.Size(336, 168)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLookup, Me.lblTable, Me.ColorComboBox, Me.lblColor, Me.ActionTypeCheckedListBox, Me.lblActionTypes})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 180)
        Me.GroupBox2.Size = New System.Drawing.Size(336, 136)
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.clSeLevels, Me.lblSeLevels, Me.txtAddress, Me.lblAddress})
        Me.GroupBox4.Location = New System.Drawing.Point(348, 180)
        Me.GroupBox4.Size = New System.Drawing.Size(336, 136)
        Me.FromCodeTextBox.Location = New System.Drawing.Point(8, 16)
        Me.CodeControlLabel.Caption = New SharedLibrary.DualStrings("من الرمز:", "From Code:")
        Me.CodeControlLabel.Control = Me.FromCodeTextBox
        Me.CodeControlLabel.Location = New System.Drawing.Point(216, 19)
        Me.ToCodeTextBox.Location = New System.Drawing.Point(8, 40)
        Me.lblToCode.Caption = New SharedLibrary.DualStrings("إلى الرمز:", "To Code:")
        Me.lblToCode.Control = Me.ToCodeTextBox
        Me.lblToCode.Location = New System.Drawing.Point(216, 43)
        Me.FromEditDateDateBox.Location = New System.Drawing.Point(8, 64)
        Me.lblFromEditDate.Caption = New SharedLibrary.DualStrings("من تاريخ التعديل:", "From Edit Date:")
        Me.lblFromEditDate.Control = Me.FromEditDateDateBox
        Me.lblFromEditDate.Location = New System.Drawing.Point(216, 67)
        Me.ToEditDateDateBox.Location = New System.Drawing.Point(8, 88)
        Me.lblToEditDate.Caption = New SharedLibrary.DualStrings("إلى تاريخ التعديل:", "To Edit Date:")
        Me.lblToEditDate.Control = Me.ToEditDateDateBox
        Me.lblToEditDate.Location = New System.Drawing.Point(216, 91)
        Me.FromEditTimeTimeBox.Location = New System.Drawing.Point(8, 112)
        Me.lblFromEditTime.Caption = New SharedLibrary.DualStrings("من وقت التعديل:", "From Edit Time:")
        Me.lblFromEditTime.Control = Me.FromEditTimeTimeBox
        Me.lblFromEditTime.Location = New System.Drawing.Point(216, 115)
        Me.ToEditTimeTimeBox.Location = New System.Drawing.Point(8, 136)
        Me.lblToEditTime.Caption = New SharedLibrary.DualStrings("إلى وقت التعديل:", "To Edit Time:")
        Me.lblToEditTime.Control = Me.ToEditTimeTimeBox
        Me.lblToEditTime.Location = New System.Drawing.Point(216, 139)
        Me.TableLookup.Location = New System.Drawing.Point(8, 16)
        Me.lblTable.Caption = New SharedLibrary.DualStrings("الطاولة:", "Table:")
        Me.lblTable.Control = Me.TableLookup
        Me.lblTable.Location = New System.Drawing.Point(216, 19)
        Me.ColorComboBox.Location = New System.Drawing.Point(8, 40)
        Me.lblColor.Caption = New SharedLibrary.DualStrings("اللون:", "Color:")
        Me.lblColor.Control = Me.ColorComboBox
        Me.lblColor.Location = New System.Drawing.Point(216, 43)
        Me.FromActionDateDateBox.Location = New System.Drawing.Point(8, 16)
        Me.lblFromActionDate.Caption = New SharedLibrary.DualStrings("من تاريخ الحركة:", "From Action Date:")
        Me.lblFromActionDate.Control = Me.FromActionDateDateBox
        Me.lblFromActionDate.Location = New System.Drawing.Point(216, 19)
        Me.FromActionTimeTimeBox.Location = New System.Drawing.Point(8, 64)
        Me.lblFromActionTime.Caption = New SharedLibrary.DualStrings("من وقت الحركة:", "From Action Time:")
        Me.lblFromActionTime.Control = Me.FromActionTimeTimeBox
        Me.lblFromActionTime.Location = New System.Drawing.Point(216, 67)
        Me.FromDurationTimeBox.Location = New System.Drawing.Point(8, 112)
        Me.lblFromDuration.Caption = New SharedLibrary.DualStrings("من المدة:", "From Duration:")
        Me.lblFromDuration.Control = Me.FromDurationTimeBox
        Me.lblFromDuration.Location = New System.Drawing.Point(216, 115)
        Me.ToActionDateDateBox.Location = New System.Drawing.Point(8, 40)
        Me.lblToActionDate.Caption = New SharedLibrary.DualStrings("إلى تاريخ الحركة:", "To Action Date:")
        Me.lblToActionDate.Control = Me.ToActionDateDateBox
        Me.lblToActionDate.Location = New System.Drawing.Point(216, 43)
        Me.ToActionTimeTimeBox.Location = New System.Drawing.Point(8, 88)
        Me.lblToActionTime.Caption = New SharedLibrary.DualStrings("إلى وقت الحركة:", "To Action Time:")
        Me.lblToActionTime.Control = Me.ToActionTimeTimeBox
        Me.lblToActionTime.Location = New System.Drawing.Point(216, 91)
        Me.ToDurationTimeBox.Location = New System.Drawing.Point(8, 136)
        Me.lblToDuration.Caption = New SharedLibrary.DualStrings("إلى المدة:", "To Duration:")
        Me.lblToDuration.Control = Me.ToDurationTimeBox
        Me.lblToDuration.Location = New System.Drawing.Point(216, 139)
        Me.clSeLevels.Location = New System.Drawing.Point(8, 16)
        Me.clSeLevels.Size = New System.Drawing.Size(200, 64)
        Me.lblSeLevels.Caption = New SharedLibrary.DualStrings("مستويات الأمان:", "Security Levels:")
        Me.lblSeLevels.Control = Me.clSeLevels
        Me.lblSeLevels.Location = New System.Drawing.Point(216, 19)
        Me.txtAddress.Location = New System.Drawing.Point(8, 88)
        Me.lblAddress.Caption = New SharedLibrary.DualStrings("العنوان:", "Address:")
        Me.lblAddress.Control = Me.txtAddress
        Me.lblAddress.Location = New System.Drawing.Point(216, 91)
        Me.ActionTypeCheckedListBox.Location = New System.Drawing.Point(8, 64)
        Me.ActionTypeCheckedListBox.Size = New System.Drawing.Size(200, 64)
        Me.lblActionTypes.Caption = New SharedLibrary.DualStrings("أنواع الحركات:", "Action Types:")
        Me.lblActionTypes.Control = Me.ActionTypeCheckedListBox
        Me.lblActionTypes.Location = New System.Drawing.Point(216, 67)
        Me.btnView.Caption = New SharedLibrary.DualStrings("عرض", "View")
        Me.btnView.Location = New System.Drawing.Point(8, 324)
        Me.btnPrint.Caption = New SharedLibrary.DualStrings("طباعة", "Print")
        Me.btnPrint.Location = New System.Drawing.Point(88, 324)
        Me.btnColumns.Caption = New SharedLibrary.DualStrings("الأعمدة", "Columns")
        Me.btnColumns.Location = New System.Drawing.Point(168, 324)
        Me.btnClose.Caption = New SharedLibrary.DualStrings("إغلاق", "Close")
        Me.btnClose.Location = New System.Drawing.Point(600, 324)
        Me.ActionsGrid.AllowUserToAddRows = False
        Me.ActionsGrid.ContextMenu = Me.cmActions
        Me.ActionsGrid.Location = New System.Drawing.Point(8, 356)
        Me.ActionsGrid.ReadOnly = True
        Me.ActionsGrid.Size = New System.Drawing.Size(676, 200)
        Me.dgTableLookup.Binding.ReadColumnName = "rsttaTable_ID"
        Me.dgTableLookup.Caption = New SharedLibrary.DualStrings("الطاولة", "Table")
        Me.dgTableLookup.GridHosting.HostGrid = Me.ActionsGrid
        Me.dgActionTypeComboBox.Binding.ReadColumnName = "rsttaTableActionType_ID"
        Me.dgActionTypeComboBox.Caption = New SharedLibrary.DualStrings("نوع الحركة", "Action Type")
        Me.dgActionTypeComboBox.GridHosting.HostGrid = Me.ActionsGrid
        Me.DGEditTime.Binding.ReadColumnName = "rsttaEditTime"
        Me.DGEditTime.Caption = New SharedLibrary.DualStrings("وقت التعديل", "Edit Time")
        Me.DGEditTime.GridHosting.HostGrid = Me.ActionsGrid
        Me.DGActionTime.Binding.ReadColumnName = "rsttaActionTime"
        Me.DGActionTime.Caption = New SharedLibrary.DualStrings("وقت الحركة", "Action Time")
        Me.DGActionTime.GridHosting.HostGrid = Me.ActionsGrid
        Me.DGDuration.Binding.ReadColumnName = "rsttaDuration"
        Me.DGDuration.Caption = New SharedLibrary.DualStrings("المدة", "Duration")
        Me.DGDuration.GridHosting.HostGrid = Me.ActionsGrid
        Me.pbxSeLevel.Binding.ReadColumnName = "rsttaSeLevels_ID"
        Me.pbxSeLevel.Caption = New SharedLibrary.DualStrings("المستوى", "Level")
        Me.pbxSeLevel.GridHosting.HostGrid = Me.ActionsGrid
        Me.pbxSeLevel.ImageContainer = Me.imcSeLevels
        Me.cmActions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpenAction})
        Me.mnuOpenAction.Caption = New SharedLibrary.DualStrings("فتح الحركة", "Open Action")
        Me.Caption = New SharedLibrary.DualStrings("حركات الطاولات", "Table Actions")
        Me.ClientSize = New System.Drawing.Size(692, 564)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GroupBox3, Me.GroupBox2, Me.GroupBox4, Me.btnView, Me.btnPrint, Me.btnColumns, Me.btnClose, Me.ActionsGrid})
        Me.Name = "RSTTableActionProccessForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents imcSeLevels As MNCommonLibrary.MNImageContainer
    Friend WithEvents DGDuration As MNCommonLibrary.MNTimeBox
    Friend WithEvents DGEditTime As MNCommonLibrary.MNTimeBox
    Friend WithEvents DGActionTime As MNCommonLibrary.MNTimeBox
    Friend WithEvents cmActions As MNCommonLibrary.MNContextMenu
End Class
