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
        Me.MnControlLabel1 = New MNCommonLibrary.MNControlLabel()
        Me.FromEditDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.MnControlLabel6 = New MNCommonLibrary.MNControlLabel()
        Me.ToEditDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.MnControlLabel2 = New MNCommonLibrary.MNControlLabel()
        Me.FromEditTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblTimeStart = New MNCommonLibrary.MNControlLabel()
        Me.ToEditTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.MnControlLabel3 = New MNCommonLibrary.MNControlLabel()
        Me.TableLookup = New MNRestaurant.RSTAllTablesLookup()
        Me.Label1 = New MNCommonLibrary.MNControlLabel()
        Me.ColorComboBox = New MNCommonLibrary.MNColorComboBox()
        Me.Label2 = New MNCommonLibrary.MNControlLabel()
        Me.FromActionDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.MnControlLabel7 = New MNCommonLibrary.MNControlLabel()
        Me.FromActionTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.lblTimeEnd = New MNCommonLibrary.MNControlLabel()
        Me.FromDurationTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.MnControlLabel4 = New MNCommonLibrary.MNControlLabel()
        Me.ToActionDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.MnControlLabel5 = New MNCommonLibrary.MNControlLabel()
        Me.ToActionTimeTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.MnControlLabel8 = New MNCommonLibrary.MNControlLabel()
        Me.ToDurationTimeBox = New MNCommonLibrary.MNTimeBox()
        Me.MnControlLabel9 = New MNCommonLibrary.MNControlLabel()
        Me.clSeLevels = New MNCommonLibrary.MNSecurityLevelCheckedListBox()
        Me.lblSeLevels = New MNCommonLibrary.MNControlLabel()
        Me.txtAddress = New MNCommonLibrary.MNTextBox()
        Me.lblAddress = New MNCommonLibrary.MNControlLabel()
        Me.ActionTypeCheckedListBox = New MNRestaurant.RSTTableActionTypeCheckListBox()
        Me.MnControlLabel11 = New MNCommonLibrary.MNControlLabel()
        Me.btnView = New MNCommonLibrary.MNButton()
        Me.btnPrint = New MNCommonLibrary.MNButton()
        Me.btnColumns = New MNCommonLibrary.MNButton()
        Me.btnClose = New MNCommonLibrary.MNActionButton()
        Me.MnDataGrid1 = New MNCommonLibrary.MNDataGrid()
        Me.RstAllTablesLookup1 = New MNRestaurant.RSTAllTablesLookup()
        Me.dgActionTypeComboBox = New MNRestaurant.RSTTableActionTypeComboBox()
        Me.MnTimeBox1 = New MNCommonLibrary.MNTimeBox()
        Me.MnTimeBox2 = New MNCommonLibrary.MNTimeBox()
        Me.DGDuration = New MNCommonLibrary.MNTimeBox()
        Me.pbxCourseSeLevel = New MNCommonLibrary.MNDataGridPictureBox()
        Me.imcSeLevels = New MNCommonLibrary.MNImageContainer()
        Me.cmActions = New MNCommonLibrary.MNContextMenu()
        Me.mnuOpenAction = New MNCommonLibrary.MNMenuItem()
        Me.SuspendLayout()
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.FromCodeTextBox, Me.CodeControlLabel, Me.ToCodeTextBox, Me.MnControlLabel1, Me.FromEditDateDateBox, Me.MnControlLabel6, Me.ToEditDateDateBox, Me.MnControlLabel2, Me.FromEditTimeTimeBox, Me.lblTimeStart, Me.ToEditTimeTimeBox, Me.MnControlLabel3})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(336, 168)
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.FromActionDateDateBox, Me.MnControlLabel7, Me.FromActionTimeTimeBox, Me.lblTimeEnd, Me.FromDurationTimeBox, Me.MnControlLabel4, Me.ToActionDateDateBox, Me.MnControlLabel5, Me.ToActionTimeTimeBox, Me.MnControlLabel8, Me.ToDurationTimeBox, Me.MnControlLabel9})
        Me.GroupBox3.Location = New System.Drawing.Point(348, 8)
        Me.GroupBox3.Size = New System.Drawing.Size(336, 168)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLookup, Me.Label1, Me.ColorComboBox, Me.Label2, Me.ActionTypeCheckedListBox, Me.MnControlLabel11})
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
        Me.MnControlLabel1.Caption = New SharedLibrary.DualStrings("إلى الرمز:", "To Code:")
        Me.MnControlLabel1.Control = Me.ToCodeTextBox
        Me.MnControlLabel1.Location = New System.Drawing.Point(216, 43)
        Me.FromEditDateDateBox.Location = New System.Drawing.Point(8, 64)
        Me.MnControlLabel6.Caption = New SharedLibrary.DualStrings("من تاريخ التعديل:", "From Edit Date:")
        Me.MnControlLabel6.Control = Me.FromEditDateDateBox
        Me.MnControlLabel6.Location = New System.Drawing.Point(216, 67)
        Me.ToEditDateDateBox.Location = New System.Drawing.Point(8, 88)
        Me.MnControlLabel2.Caption = New SharedLibrary.DualStrings("إلى تاريخ التعديل:", "To Edit Date:")
        Me.MnControlLabel2.Control = Me.ToEditDateDateBox
        Me.MnControlLabel2.Location = New System.Drawing.Point(216, 91)
        Me.FromEditTimeTimeBox.Location = New System.Drawing.Point(8, 112)
        Me.lblTimeStart.Caption = New SharedLibrary.DualStrings("من وقت التعديل:", "From Edit Time:")
        Me.lblTimeStart.Control = Me.FromEditTimeTimeBox
        Me.lblTimeStart.Location = New System.Drawing.Point(216, 115)
        Me.ToEditTimeTimeBox.Location = New System.Drawing.Point(8, 136)
        Me.MnControlLabel3.Caption = New SharedLibrary.DualStrings("إلى وقت التعديل:", "To Edit Time:")
        Me.MnControlLabel3.Control = Me.ToEditTimeTimeBox
        Me.MnControlLabel3.Location = New System.Drawing.Point(216, 139)
        Me.TableLookup.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Caption = New SharedLibrary.DualStrings("الطاولة:", "Table:")
        Me.Label1.Control = Me.TableLookup
        Me.Label1.Location = New System.Drawing.Point(216, 19)
        Me.ColorComboBox.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Caption = New SharedLibrary.DualStrings("اللون:", "Color:")
        Me.Label2.Control = Me.ColorComboBox
        Me.Label2.Location = New System.Drawing.Point(216, 43)
        Me.FromActionDateDateBox.Location = New System.Drawing.Point(8, 16)
        Me.MnControlLabel7.Caption = New SharedLibrary.DualStrings("من تاريخ الحركة:", "From Action Date:")
        Me.MnControlLabel7.Control = Me.FromActionDateDateBox
        Me.MnControlLabel7.Location = New System.Drawing.Point(216, 19)
        Me.FromActionTimeTimeBox.Location = New System.Drawing.Point(8, 64)
        Me.lblTimeEnd.Caption = New SharedLibrary.DualStrings("من وقت الحركة:", "From Action Time:")
        Me.lblTimeEnd.Control = Me.FromActionTimeTimeBox
        Me.lblTimeEnd.Location = New System.Drawing.Point(216, 67)
        Me.FromDurationTimeBox.Location = New System.Drawing.Point(8, 112)
        Me.MnControlLabel4.Caption = New SharedLibrary.DualStrings("من المدة:", "From Duration:")
        Me.MnControlLabel4.Control = Me.FromDurationTimeBox
        Me.MnControlLabel4.Location = New System.Drawing.Point(216, 115)
        Me.ToActionDateDateBox.Location = New System.Drawing.Point(8, 40)
        Me.MnControlLabel5.Caption = New SharedLibrary.DualStrings("إلى تاريخ الحركة:", "To Action Date:")
        Me.MnControlLabel5.Control = Me.ToActionDateDateBox
        Me.MnControlLabel5.Location = New System.Drawing.Point(216, 43)
        Me.ToActionTimeTimeBox.Location = New System.Drawing.Point(8, 88)
        Me.MnControlLabel8.Caption = New SharedLibrary.DualStrings("إلى وقت الحركة:", "To Action Time:")
        Me.MnControlLabel8.Control = Me.ToActionTimeTimeBox
        Me.MnControlLabel8.Location = New System.Drawing.Point(216, 91)
        Me.ToDurationTimeBox.Location = New System.Drawing.Point(8, 136)
        Me.MnControlLabel9.Caption = New SharedLibrary.DualStrings("إلى المدة:", "To Duration:")
        Me.MnControlLabel9.Control = Me.ToDurationTimeBox
        Me.MnControlLabel9.Location = New System.Drawing.Point(216, 139)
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
        Me.MnControlLabel11.Caption = New SharedLibrary.DualStrings("أنواع الحركات:", "Action Types:")
        Me.MnControlLabel11.Control = Me.ActionTypeCheckedListBox
        Me.MnControlLabel11.Location = New System.Drawing.Point(216, 67)
        Me.btnView.Caption = New SharedLibrary.DualStrings("عرض", "View")
        Me.btnView.Location = New System.Drawing.Point(8, 324)
        Me.btnPrint.Caption = New SharedLibrary.DualStrings("طباعة", "Print")
        Me.btnPrint.Location = New System.Drawing.Point(88, 324)
        Me.btnColumns.Caption = New SharedLibrary.DualStrings("الأعمدة", "Columns")
        Me.btnColumns.Location = New System.Drawing.Point(168, 324)
        Me.btnClose.Caption = New SharedLibrary.DualStrings("إغلاق", "Close")
        Me.btnClose.Location = New System.Drawing.Point(600, 324)
        Me.MnDataGrid1.AllowUserToAddRows = False
        Me.MnDataGrid1.ContextMenu = Me.cmActions
        Me.MnDataGrid1.Location = New System.Drawing.Point(8, 356)
        Me.MnDataGrid1.ReadOnly = True
        Me.MnDataGrid1.Size = New System.Drawing.Size(676, 200)
        Me.RstAllTablesLookup1.Binding.ReadColumnName = "rsttaTable_ID"
        Me.RstAllTablesLookup1.Caption = New SharedLibrary.DualStrings("الطاولة", "Table")
        Me.RstAllTablesLookup1.GridHosting.HostGrid = Me.MnDataGrid1
        Me.dgActionTypeComboBox.Binding.ReadColumnName = "rsttaTableActionType_ID"
        Me.dgActionTypeComboBox.Caption = New SharedLibrary.DualStrings("نوع الحركة", "Action Type")
        Me.dgActionTypeComboBox.GridHosting.HostGrid = Me.MnDataGrid1
        Me.MnTimeBox1.Binding.ReadColumnName = "rsttaEditTime"
        Me.MnTimeBox1.Caption = New SharedLibrary.DualStrings("وقت التعديل", "Edit Time")
        Me.MnTimeBox1.GridHosting.HostGrid = Me.MnDataGrid1
        Me.MnTimeBox2.Binding.ReadColumnName = "rsttaActionTime"
        Me.MnTimeBox2.Caption = New SharedLibrary.DualStrings("وقت الحركة", "Action Time")
        Me.MnTimeBox2.GridHosting.HostGrid = Me.MnDataGrid1
        Me.DGDuration.Binding.ReadColumnName = "rsttaDuration"
        Me.DGDuration.Caption = New SharedLibrary.DualStrings("المدة", "Duration")
        Me.DGDuration.GridHosting.HostGrid = Me.MnDataGrid1
        Me.pbxCourseSeLevel.Binding.ReadColumnName = "rsttaSeLevels_ID"
        Me.pbxCourseSeLevel.Caption = New SharedLibrary.DualStrings("المستوى", "Level")
        Me.pbxCourseSeLevel.GridHosting.HostGrid = Me.MnDataGrid1
        Me.pbxCourseSeLevel.ImageContainer = Me.imcSeLevels
        Me.cmActions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpenAction})
        Me.mnuOpenAction.Caption = New SharedLibrary.DualStrings("فتح الحركة", "Open Action")
        Me.Caption = New SharedLibrary.DualStrings("حركات الطاولات", "Table Actions")
        Me.ClientSize = New System.Drawing.Size(692, 564)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GroupBox3, Me.GroupBox2, Me.GroupBox4, Me.btnView, Me.btnPrint, Me.btnColumns, Me.btnClose, Me.MnDataGrid1})
        Me.Name = "RSTTableActionProccessForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents imcSeLevels As MNCommonLibrary.MNImageContainer
    Friend WithEvents DGDuration As MNCommonLibrary.MNTimeBox
    Friend WithEvents MnTimeBox1 As MNCommonLibrary.MNTimeBox
    Friend WithEvents MnTimeBox2 As MNCommonLibrary.MNTimeBox
    Friend WithEvents cmActions As MNCommonLibrary.MNContextMenu
End Class
