<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
 Partial Class RSTDeviceProfileForm
    Inherits MNCommonLibrary.MNForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MnControlLabel3 As MNCommonLibrary.MNControlLabel
    Friend WithEvents MnTextBox1 As MNCommonLibrary.MNTextBox
    Friend WithEvents MnControlLabel4 As MNCommonLibrary.MNControlLabel
    Friend WithEvents lblUserName As MNCommonLibrary.MNControlLabel
    Friend WithEvents MnTextBox3 As MNCommonLibrary.MNTextBox
    Friend WithEvents CodeTextBox As MNCommonLibrary.MNTextBox
    Protected WithEvents DeviceProfileDataBinder As MNCommonLibrary.MNDataBinder
    Friend WithEvents DataGrid1 As MNCommonLibrary.MNDataGrid
    Friend WithEvents LatinNameControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents cboPOSType As MNPOS.PSPosTypeComboBox
    Friend WithEvents GroupBox1 As MNCommonLibrary.MNGroupBox
    Friend WithEvents CodeControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents cboUserName As HSSecurity.SeUserComboBox
    Friend WithEvents StartDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents RemarksTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents MnCheckBox1 As MNCommonLibrary.MNCheckBox
    Friend WithEvents RequestDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents lblPOSType As MNCommonLibrary.MNControlLabel
    Friend WithEvents SectionsComboBox As MNRestaurant.RSTSectionsAccordingRestaurantComboBox
    Friend WithEvents MnTextBox4 As MNCommonLibrary.MNTextBox
    Friend WithEvents NameTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents LatinNameTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents RemarksControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents CheckBox1 As MNCommonLibrary.MNCheckBox
    Friend WithEvents NameControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents MnTextBox2 As MNCommonLibrary.MNTextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MnControlLabel3 = New MNCommonLibrary.MNControlLabel()
        Me.MnTextBox2 = New MNCommonLibrary.MNTextBox()
        Me.MnControlLabel4 = New MNCommonLibrary.MNControlLabel()
        Me.MnTextBox1 = New MNCommonLibrary.MNTextBox()
        Me.DeviceProfileDataBinder = New MNCommonLibrary.MNDataBinder()
        Me.lblUserName = New MNCommonLibrary.MNControlLabel()
        Me.cboUserName = New HSSecurity.SeUserComboBox()
        Me.lblPOSType = New MNCommonLibrary.MNControlLabel()
        Me.cboPOSType = New MNPOS.PSPosTypeComboBox()
        Me.RemarksTextBox = New MNCommonLibrary.MNTextBox()
        Me.RemarksControlLabel = New MNCommonLibrary.MNControlLabel()
        Me.LatinNameControlLabel = New MNCommonLibrary.MNControlLabel()
        Me.LatinNameTextBox = New MNCommonLibrary.MNTextBox()
        Me.CodeTextBox = New MNCommonLibrary.MNTextBox()
        Me.CodeControlLabel = New MNCommonLibrary.MNControlLabel()
        Me.NameControlLabel = New MNCommonLibrary.MNControlLabel()
        Me.NameTextBox = New MNCommonLibrary.MNTextBox()
        Me.DataGrid1 = New MNCommonLibrary.MNDataGrid()
        Me.CheckBox1 = New MNCommonLibrary.MNCheckBox()
        Me.SectionsComboBox = New MNRestaurant.RSTSectionsAccordingRestaurantComboBox()
        Me.MnTextBox3 = New MNCommonLibrary.MNTextBox()
        Me.RequestDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.StartDateBox = New MNCommonLibrary.MNDateBox()
        Me.MnCheckBox1 = New MNCommonLibrary.MNCheckBox()
        Me.MnTextBox4 = New MNCommonLibrary.MNTextBox()
        Me.GroupBox1 = New MNCommonLibrary.MNGroupBox()
        CType(Me.DeviceProfileDataBinder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPOSType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1.GridBinder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataGrid1.SuspendLayout()
        CType(Me.SectionsComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MnControlLabel3
        '
        Me.MnControlLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MnControlLabel3.Caption = New SharedLibrary.DualStrings("كلمة المرور:", "Password:")
        Me.MnControlLabel3.Control = Me.MnTextBox2
        Me.MnControlLabel3.Location = New System.Drawing.Point(376, 107)
        Me.MnControlLabel3.Name = "MnControlLabel3"
        Me.MnControlLabel3.Size = New System.Drawing.Size(88, 14)
        Me.MnControlLabel3.TabIndex = 8
        '
        'MnTextBox2
        '
        Me.MnTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnTextBox2.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.MnTextBox2.Binding.ReadColumnName = "rstdpPassword"
        Me.MnTextBox2.Binding.WriteColumnName = "Password"
        Me.MnTextBox2.Location = New System.Drawing.Point(256, 104)
        Me.MnTextBox2.Name = "MnTextBox2"
        Me.MnTextBox2.Size = New System.Drawing.Size(120, 20)
        Me.MnTextBox2.TabIndex = 9
        '
        'MnControlLabel4
        '
        Me.MnControlLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnControlLabel4.Caption = New SharedLibrary.DualStrings("هوية الجهاز:", "imei:")
        Me.MnControlLabel4.Control = Me.MnTextBox1
        Me.MnControlLabel4.Location = New System.Drawing.Point(376, 83)
        Me.MnControlLabel4.Name = "MnControlLabel4"
        Me.MnControlLabel4.Size = New System.Drawing.Size(87, 14)
        Me.MnControlLabel4.TabIndex = 10
        '
        'MnTextBox1
        '
        Me.MnTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnTextBox1.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.MnTextBox1.Binding.ReadColumnName = "rstdpImie"
        Me.MnTextBox1.Binding.WriteColumnName = "Imie"
        Me.MnTextBox1.Location = New System.Drawing.Point(256, 80)
        Me.MnTextBox1.Name = "MnTextBox1"
        Me.MnTextBox1.Size = New System.Drawing.Size(120, 20)
        Me.MnTextBox1.TabIndex = 11
        '
        'DeviceProfileDataBinder
        '
        Me.DeviceProfileDataBinder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeviceProfileDataBinder.DatabaseSideCommitter.DeleteStoredProcedureName = ""
        Me.DeviceProfileDataBinder.DatabaseSideCommitter.InsertStatementLockLevel = SharedLibrary.SLDatabaseSideCommitter.DmlLockLevel.Table
        Me.DeviceProfileDataBinder.DatabaseSideCommitter.SaveStoredProcedureName = ""
        Me.DeviceProfileDataBinder.DisplayName = New SharedLibrary.DualStrings(Nothing, Nothing)
        Me.DeviceProfileDataBinder.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DeviceProfileDataBinder.Location = New System.Drawing.Point(0, 351)
        Me.DeviceProfileDataBinder.Name = "DeviceProfileDataBinder"
        Me.DeviceProfileDataBinder.ParentMenuAlternativeCaption = New SharedLibrary.DualStrings(Nothing, Nothing)
        Me.DeviceProfileDataBinder.ParentMenuItemPermission = ""
        Me.DeviceProfileDataBinder.QueryStatment = "Select * from vrrstDeviceProfile"
        Me.DeviceProfileDataBinder.ShowActionButton = True
        Me.DeviceProfileDataBinder.Size = New System.Drawing.Size(472, 26)
        Me.DeviceProfileDataBinder.TimeStampColumnName = New SharedLibrary.DualColumns(Nothing, Nothing)
        Me.DeviceProfileDataBinder.UniqueTableName = "rstDeviceProfile"
        '
        'lblUserName
        '
        Me.lblUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUserName.Caption = New SharedLibrary.DualStrings("اسم المستخدم:", "User Name:")
        Me.lblUserName.Control = Me.cboUserName
        Me.lblUserName.Location = New System.Drawing.Point(144, 16)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(87, 14)
        Me.lblUserName.TabIndex = 6
        '
        'cboUserName
        '
        Me.cboUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboUserName.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.cboUserName.Binding.ReadColumnName = "rstdpSeUsers_ID"
        Me.cboUserName.Binding.WriteColumnName = "SeUsers_ID"
        Me.cboUserName.Location = New System.Drawing.Point(8, 16)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.QueryStatment = "SELECT ID, CASE UserName WHEN 'ROOT' THEN UserDisplayNameA ELSE UserName END, Im" & _
            "ages_ID FROM vSeRootAndUsers"
        Me.cboUserName.ShowAllUsers = True
        Me.cboUserName.Size = New System.Drawing.Size(136, 20)
        Me.cboUserName.TabIndex = 7
        '
        'lblPOSType
        '
        Me.lblPOSType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPOSType.Caption = New SharedLibrary.DualStrings("نوع نقطة البيع:", "POS Type:")
        Me.lblPOSType.Control = Me.cboPOSType
        Me.lblPOSType.Location = New System.Drawing.Point(144, 40)
        Me.lblPOSType.Name = "lblPOSType"
        Me.lblPOSType.Size = New System.Drawing.Size(88, 19)
        Me.lblPOSType.TabIndex = 12
        '
        'cboPOSType
        '
        Me.cboPOSType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboPOSType.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.cboPOSType.Binding.ReadColumnName = "rstdpposType_ID"
        Me.cboPOSType.Binding.WriteColumnName = "posType_ID"
        Me.cboPOSType.ImageSize = New System.Drawing.Size(16, 16)
        Me.cboPOSType.Location = New System.Drawing.Point(8, 40)
        Me.cboPOSType.Name = "cboPOSType"
        Me.cboPOSType.Size = New System.Drawing.Size(136, 20)
        Me.cboPOSType.TabIndex = 13
        '
        'RemarksTextBox
        '
        Me.RemarksTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RemarksTextBox.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.RemarksTextBox.Binding.ReadColumnName = "rstdpRemarks"
        Me.RemarksTextBox.Binding.WriteColumnName = "Remarks"
        Me.RemarksTextBox.Location = New System.Drawing.Point(256, 128)
        Me.RemarksTextBox.Name = "RemarksTextBox"
        Me.RemarksTextBox.Size = New System.Drawing.Size(120, 20)
        Me.RemarksTextBox.TabIndex = 15
        '
        'RemarksControlLabel
        '
        Me.RemarksControlLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RemarksControlLabel.Caption = New SharedLibrary.DualStrings("ملاحظات:", "Remarks:")
        Me.RemarksControlLabel.Control = Me.RemarksTextBox
        Me.RemarksControlLabel.Location = New System.Drawing.Point(376, 131)
        Me.RemarksControlLabel.Name = "RemarksControlLabel"
        Me.RemarksControlLabel.Size = New System.Drawing.Size(87, 14)
        Me.RemarksControlLabel.TabIndex = 14
        '
        'LatinNameControlLabel
        '
        Me.LatinNameControlLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LatinNameControlLabel.Caption = New SharedLibrary.DualStrings("الاسم اللاتيني:", "Latin Name:")
        Me.LatinNameControlLabel.Control = Me.LatinNameTextBox
        Me.LatinNameControlLabel.Location = New System.Drawing.Point(376, 59)
        Me.LatinNameControlLabel.Name = "LatinNameControlLabel"
        Me.LatinNameControlLabel.Size = New System.Drawing.Size(87, 14)
        Me.LatinNameControlLabel.TabIndex = 4
        '
        'LatinNameTextBox
        '
        Me.LatinNameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LatinNameTextBox.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.LatinNameTextBox.Binding.ReadColumnName = "rstdpNameE"
        Me.LatinNameTextBox.Binding.WriteColumnName = "NameE"
        Me.LatinNameTextBox.Location = New System.Drawing.Point(8, 56)
        Me.LatinNameTextBox.Name = "LatinNameTextBox"
        Me.LatinNameTextBox.Size = New System.Drawing.Size(368, 20)
        Me.LatinNameTextBox.TabIndex = 5
        '
        'CodeTextBox
        '
        Me.CodeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CodeTextBox.Binding.Attributes = CType(SharedLibrary.SLDataBindingBase.BindingAttributeEnum.NotNull, SharedLibrary.SLDataBindingBase.BindingAttributeEnum)
        Me.CodeTextBox.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.CodeTextBox.Binding.ReadColumnName = "rstdpCode"
        Me.CodeTextBox.Binding.WriteColumnName = "Code"
        Me.CodeTextBox.Location = New System.Drawing.Point(304, 8)
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.CodeTextBox.Size = New System.Drawing.Size(72, 20)
        Me.CodeTextBox.TabIndex = 1
        '
        'CodeControlLabel
        '
        Me.CodeControlLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CodeControlLabel.Caption = New SharedLibrary.DualStrings("الرمز:", "Code:")
        Me.CodeControlLabel.Control = Me.CodeTextBox
        Me.CodeControlLabel.Location = New System.Drawing.Point(376, 11)
        Me.CodeControlLabel.Name = "CodeControlLabel"
        Me.CodeControlLabel.Size = New System.Drawing.Size(87, 14)
        Me.CodeControlLabel.TabIndex = 0
        '
        'NameControlLabel
        '
        Me.NameControlLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameControlLabel.Caption = New SharedLibrary.DualStrings("الاسم:", "Name:")
        Me.NameControlLabel.Control = Me.NameTextBox
        Me.NameControlLabel.Location = New System.Drawing.Point(376, 35)
        Me.NameControlLabel.Name = "NameControlLabel"
        Me.NameControlLabel.Size = New System.Drawing.Size(87, 14)
        Me.NameControlLabel.TabIndex = 2
        '
        'NameTextBox
        '
        Me.NameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameTextBox.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.NameTextBox.Binding.ReadColumnName = "rstdpNameA"
        Me.NameTextBox.Binding.WriteColumnName = "NameA"
        Me.NameTextBox.Location = New System.Drawing.Point(8, 32)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(368, 20)
        Me.NameTextBox.TabIndex = 3
        '
        'DataGrid1
        '
        Me.DataGrid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid1.BufferedRowsCount = 50
        Me.DataGrid1.GridBinder.DatabaseSideCommitter.InsertStatementLockLevel = SharedLibrary.SLDatabaseSideCommitter.DmlLockLevel.Table
        Me.DataGrid1.GridBinder.DisplayName = New SharedLibrary.DualStrings(Nothing, Nothing)
        Me.DataGrid1.GridBinder.ForiegnKeyName = New SharedLibrary.DualColumns("rstdpsrstDeviceProfile_id", "rstDeviceProfile_id")
        Me.DataGrid1.GridBinder.MasterDataBinder = Me.DeviceProfileDataBinder
        Me.DataGrid1.GridBinder.ParentMenuAlternativeCaption = New SharedLibrary.DualStrings(Nothing, Nothing)
        Me.DataGrid1.GridBinder.ParentMenuItemPermission = ""
        Me.DataGrid1.GridBinder.QueryStatment = "Select * from vrrstDeviceProfileSection"
        Me.DataGrid1.GridBinder.TimeStampColumnName = New SharedLibrary.DualColumns(Nothing, Nothing)
        Me.DataGrid1.GridBinder.UniqueTableName = "rstDeviceProfileSection"
        Me.DataGrid1.GridBinder.Visible = False
        Me.DataGrid1.HiddenColumnNames = New String() {"rstdpsRowOrder"}
        Me.DataGrid1.Location = New System.Drawing.Point(8, 160)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(456, 176)
        Me.DataGrid1.TabIndex = 17
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.CheckBox1.Binding.ReadColumnName = "rstdpisStop"
        Me.CheckBox1.Binding.WriteColumnName = "isStop"
        Me.CheckBox1.Caption = New SharedLibrary.DualStrings("معطل", "Stop")
        Me.CheckBox1.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(56, 16)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.Value = False
        '
        'SectionsComboBox
        '
        Me.SectionsComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SectionsComboBox.Binding.ReadColumnName = "rstdpsSection_ID"
        Me.SectionsComboBox.Binding.WriteColumnName = "Section_ID"
        Me.SectionsComboBox.Caption = New SharedLibrary.DualStrings("الصالة", "Section")
        Me.SectionsComboBox.GridHosting.HostGrid = Me.DataGrid1
        Me.SectionsComboBox.Location = New System.Drawing.Point(0, 0)
        Me.SectionsComboBox.Name = "SectionsComboBox"
        Me.SectionsComboBox.Size = New System.Drawing.Size(85, 20)
        Me.SectionsComboBox.TabIndex = 0
        '
        'MnTextBox3
        '
        Me.MnTextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnTextBox3.Binding.ReadColumnName = "rstdpsTableNumbers"
        Me.MnTextBox3.Binding.WriteColumnName = "TableNumbers"
        Me.MnTextBox3.Caption = New SharedLibrary.DualStrings("أرقام الطاولات", "Tables No.")
        Me.MnTextBox3.GridHosting.HostGrid = Me.DataGrid1
        Me.MnTextBox3.Location = New System.Drawing.Point(0, 20)
        Me.MnTextBox3.Name = "MnTextBox3"
        Me.MnTextBox3.Size = New System.Drawing.Size(136, 20)
        Me.MnTextBox3.TabIndex = 1
        '
        'RequestDateDateBox
        '
        Me.RequestDateDateBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestDateDateBox.Binding.ReadColumnName = "rstdpsFromDateTime"
        Me.RequestDateDateBox.Binding.WriteColumnName = "FromDateTime"
        Me.RequestDateDateBox.Caption = New SharedLibrary.DualStrings("من تاريخ", "From Date")
        Me.RequestDateDateBox.GridHosting.HostGrid = Me.DataGrid1
        Me.RequestDateDateBox.Location = New System.Drawing.Point(0, 40)
        Me.RequestDateDateBox.Name = "RequestDateDateBox"
        Me.RequestDateDateBox.Size = New System.Drawing.Size(80, 20)
        Me.RequestDateDateBox.TabIndex = 2
        '
        'StartDateBox
        '
        Me.StartDateBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartDateBox.Binding.ReadColumnName = "rstdpsToDateTime"
        Me.StartDateBox.Binding.WriteColumnName = "ToDateTime"
        Me.StartDateBox.Caption = New SharedLibrary.DualStrings("إلى تاريخ", "To Date")
        Me.StartDateBox.GridHosting.HostGrid = Me.DataGrid1
        Me.StartDateBox.Location = New System.Drawing.Point(0, 60)
        Me.StartDateBox.Name = "StartDateBox"
        Me.StartDateBox.Size = New System.Drawing.Size(80, 20)
        Me.StartDateBox.TabIndex = 3
        '
        'MnCheckBox1
        '
        Me.MnCheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnCheckBox1.Binding.ReadColumnName = "rstdpsisStop"
        Me.MnCheckBox1.Binding.WriteColumnName = "isStop"
        Me.MnCheckBox1.Caption = New SharedLibrary.DualStrings("معطل", "Stop")
        Me.MnCheckBox1.GridHosting.HostGrid = Me.DataGrid1
        Me.MnCheckBox1.Location = New System.Drawing.Point(0, 80)
        Me.MnCheckBox1.Name = "MnCheckBox1"
        Me.MnCheckBox1.Size = New System.Drawing.Size(56, 16)
        Me.MnCheckBox1.TabIndex = 4
        Me.MnCheckBox1.Value = False
        '
        'MnTextBox4
        '
        Me.MnTextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnTextBox4.Binding.ReadColumnName = "rstdpsRemarks"
        Me.MnTextBox4.Binding.WriteColumnName = "Remarks"
        Me.MnTextBox4.Caption = New SharedLibrary.DualStrings("ملاحظات", "Remarks")
        Me.MnTextBox4.GridHosting.HostGrid = Me.DataGrid1
        Me.MnTextBox4.Location = New System.Drawing.Point(0, 100)
        Me.MnTextBox4.Name = "MnTextBox4"
        Me.MnTextBox4.Size = New System.Drawing.Size(135, 20)
        Me.MnTextBox4.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Caption = New SharedLibrary.DualStrings(Nothing, Nothing)
        Me.GroupBox1.Controls.Add(Me.cboUserName)
        Me.GroupBox1.Controls.Add(Me.lblUserName)
        Me.GroupBox1.Controls.Add(Me.cboPOSType)
        Me.GroupBox1.Controls.Add(Me.lblPOSType)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 72)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        '
        'RSTDeviceProfileForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.Caption = New SharedLibrary.DualStrings("الملف الشخصي للجهاز", "Device Profile")
        Me.ClientSize = New System.Drawing.Size(472, 377)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DeviceProfileDataBinder)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.MnTextBox2)
        Me.Controls.Add(Me.MnTextBox1)
        Me.Controls.Add(Me.RemarksTextBox)
        Me.Controls.Add(Me.RemarksControlLabel)
        Me.Controls.Add(Me.LatinNameControlLabel)
        Me.Controls.Add(Me.LatinNameTextBox)
        Me.Controls.Add(Me.CodeTextBox)
        Me.Controls.Add(Me.CodeControlLabel)
        Me.Controls.Add(Me.NameControlLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.MnControlLabel4)
        Me.Controls.Add(Me.MnControlLabel3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.MinimumSize = New System.Drawing.Size(488, 416)
        Me.Name = "RSTDeviceProfileForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CType(Me.DeviceProfileDataBinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPOSType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1.GridBinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataGrid1.ResumeLayout(False)
        CType(Me.SectionsComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
