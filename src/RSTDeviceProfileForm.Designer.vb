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
    Friend WithEvents PasswordControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents ImeiTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents ImeiControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents lblUserName As MNCommonLibrary.MNControlLabel
    Friend WithEvents TableNumbersTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents CodeTextBox As MNCommonLibrary.MNTextBox
    Protected WithEvents DeviceProfileDataBinder As MNCommonLibrary.MNDataBinder
    Friend WithEvents SectionsGrid As MNCommonLibrary.MNDataGrid
    Friend WithEvents LatinNameControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents cboPOSType As MNPOS.PSPosTypeComboBox
    Friend WithEvents GroupBox1 As MNCommonLibrary.MNGroupBox
    Friend WithEvents CodeControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents cboUserName As HSSecurity.SeUserComboBox
    Friend WithEvents ToDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents RemarksTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents SectionStopCheckBox As MNCommonLibrary.MNCheckBox
    Friend WithEvents FromDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents lblPOSType As MNCommonLibrary.MNControlLabel
    Friend WithEvents SectionsComboBox As MNRestaurant.RSTSectionsAccordingRestaurantComboBox
    Friend WithEvents SectionRemarksTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents NameTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents LatinNameTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents RemarksControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents StopCheckBox As MNCommonLibrary.MNCheckBox
    Friend WithEvents NameControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents PasswordTextBox As MNCommonLibrary.MNTextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PasswordControlLabel = New MNCommonLibrary.MNControlLabel()
        Me.PasswordTextBox = New MNCommonLibrary.MNTextBox()
        Me.ImeiControlLabel = New MNCommonLibrary.MNControlLabel()
        Me.ImeiTextBox = New MNCommonLibrary.MNTextBox()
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
        Me.SectionsGrid = New MNCommonLibrary.MNDataGrid()
        Me.StopCheckBox = New MNCommonLibrary.MNCheckBox()
        Me.SectionsComboBox = New MNRestaurant.RSTSectionsAccordingRestaurantComboBox()
        Me.TableNumbersTextBox = New MNCommonLibrary.MNTextBox()
        Me.FromDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.ToDateDateBox = New MNCommonLibrary.MNDateBox()
        Me.SectionStopCheckBox = New MNCommonLibrary.MNCheckBox()
        Me.SectionRemarksTextBox = New MNCommonLibrary.MNTextBox()
        Me.GroupBox1 = New MNCommonLibrary.MNGroupBox()
        CType(Me.DeviceProfileDataBinder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPOSType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsGrid.GridBinder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionsGrid.SuspendLayout()
        CType(Me.SectionsComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PasswordControlLabel
        '
        Me.PasswordControlLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PasswordControlLabel.Caption = New SharedLibrary.DualStrings("كلمة المرور:", "Password:")
        Me.PasswordControlLabel.Control = Me.PasswordTextBox
        Me.PasswordControlLabel.Location = New System.Drawing.Point(376, 107)
        Me.PasswordControlLabel.Name = "PasswordControlLabel"
        Me.PasswordControlLabel.Size = New System.Drawing.Size(88, 14)
        Me.PasswordControlLabel.TabIndex = 8
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PasswordTextBox.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.PasswordTextBox.Binding.ReadColumnName = "rstdpPassword"
        Me.PasswordTextBox.Binding.WriteColumnName = "Password"
        Me.PasswordTextBox.Location = New System.Drawing.Point(256, 104)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(120, 20)
        Me.PasswordTextBox.TabIndex = 9
        '
        'ImeiControlLabel
        '
        Me.ImeiControlLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImeiControlLabel.Caption = New SharedLibrary.DualStrings("هوية الجهاز:", "imei:")
        Me.ImeiControlLabel.Control = Me.ImeiTextBox
        Me.ImeiControlLabel.Location = New System.Drawing.Point(376, 83)
        Me.ImeiControlLabel.Name = "ImeiControlLabel"
        Me.ImeiControlLabel.Size = New System.Drawing.Size(87, 14)
        Me.ImeiControlLabel.TabIndex = 10
        '
        'ImeiTextBox
        '
        Me.ImeiTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImeiTextBox.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.ImeiTextBox.Binding.ReadColumnName = "rstdpImie"
        Me.ImeiTextBox.Binding.WriteColumnName = "Imie"
        Me.ImeiTextBox.Location = New System.Drawing.Point(256, 80)
        Me.ImeiTextBox.Name = "ImeiTextBox"
        Me.ImeiTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ImeiTextBox.TabIndex = 11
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
        'SectionsGrid
        '
        Me.SectionsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SectionsGrid.BufferedRowsCount = 50
        Me.SectionsGrid.GridBinder.DatabaseSideCommitter.InsertStatementLockLevel = SharedLibrary.SLDatabaseSideCommitter.DmlLockLevel.Table
        Me.SectionsGrid.GridBinder.DisplayName = New SharedLibrary.DualStrings(Nothing, Nothing)
        Me.SectionsGrid.GridBinder.ForiegnKeyName = New SharedLibrary.DualColumns("rstdpsrstDeviceProfile_id", "rstDeviceProfile_id")
        Me.SectionsGrid.GridBinder.MasterDataBinder = Me.DeviceProfileDataBinder
        Me.SectionsGrid.GridBinder.ParentMenuAlternativeCaption = New SharedLibrary.DualStrings(Nothing, Nothing)
        Me.SectionsGrid.GridBinder.ParentMenuItemPermission = ""
        Me.SectionsGrid.GridBinder.QueryStatment = "Select * from vrrstDeviceProfileSection"
        Me.SectionsGrid.GridBinder.TimeStampColumnName = New SharedLibrary.DualColumns(Nothing, Nothing)
        Me.SectionsGrid.GridBinder.UniqueTableName = "rstDeviceProfileSection"
        Me.SectionsGrid.GridBinder.Visible = False
        Me.SectionsGrid.HiddenColumnNames = New String() {"rstdpsRowOrder"}
        Me.SectionsGrid.Location = New System.Drawing.Point(8, 160)
        Me.SectionsGrid.Name = "SectionsGrid"
        Me.SectionsGrid.Size = New System.Drawing.Size(456, 176)
        Me.SectionsGrid.TabIndex = 17
        '
        'StopCheckBox
        '
        Me.StopCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StopCheckBox.Binding.DataBinder = Me.DeviceProfileDataBinder
        Me.StopCheckBox.Binding.ReadColumnName = "rstdpisStop"
        Me.StopCheckBox.Binding.WriteColumnName = "isStop"
        Me.StopCheckBox.Caption = New SharedLibrary.DualStrings("معطل", "Stop")
        Me.StopCheckBox.Location = New System.Drawing.Point(8, 8)
        Me.StopCheckBox.Name = "StopCheckBox"
        Me.StopCheckBox.Size = New System.Drawing.Size(56, 16)
        Me.StopCheckBox.TabIndex = 16
        Me.StopCheckBox.Value = False
        '
        'SectionsComboBox
        '
        Me.SectionsComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SectionsComboBox.Binding.ReadColumnName = "rstdpsSection_ID"
        Me.SectionsComboBox.Binding.WriteColumnName = "Section_ID"
        Me.SectionsComboBox.Caption = New SharedLibrary.DualStrings("الصالة", "Section")
        Me.SectionsComboBox.GridHosting.HostGrid = Me.SectionsGrid
        Me.SectionsComboBox.Location = New System.Drawing.Point(0, 0)
        Me.SectionsComboBox.Name = "SectionsComboBox"
        Me.SectionsComboBox.Size = New System.Drawing.Size(85, 20)
        Me.SectionsComboBox.TabIndex = 0
        '
        'TableNumbersTextBox
        '
        Me.TableNumbersTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableNumbersTextBox.Binding.ReadColumnName = "rstdpsTableNumbers"
        Me.TableNumbersTextBox.Binding.WriteColumnName = "TableNumbers"
        Me.TableNumbersTextBox.Caption = New SharedLibrary.DualStrings("أرقام الطاولات", "Tables No.")
        Me.TableNumbersTextBox.GridHosting.HostGrid = Me.SectionsGrid
        Me.TableNumbersTextBox.Location = New System.Drawing.Point(0, 20)
        Me.TableNumbersTextBox.Name = "TableNumbersTextBox"
        Me.TableNumbersTextBox.Size = New System.Drawing.Size(136, 20)
        Me.TableNumbersTextBox.TabIndex = 1
        '
        'FromDateDateBox
        '
        Me.FromDateDateBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FromDateDateBox.Binding.ReadColumnName = "rstdpsFromDateTime"
        Me.FromDateDateBox.Binding.WriteColumnName = "FromDateTime"
        Me.FromDateDateBox.Caption = New SharedLibrary.DualStrings("من تاريخ", "From Date")
        Me.FromDateDateBox.GridHosting.HostGrid = Me.SectionsGrid
        Me.FromDateDateBox.Location = New System.Drawing.Point(0, 40)
        Me.FromDateDateBox.Name = "FromDateDateBox"
        Me.FromDateDateBox.Size = New System.Drawing.Size(80, 20)
        Me.FromDateDateBox.TabIndex = 2
        '
        'ToDateDateBox
        '
        Me.ToDateDateBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToDateDateBox.Binding.ReadColumnName = "rstdpsToDateTime"
        Me.ToDateDateBox.Binding.WriteColumnName = "ToDateTime"
        Me.ToDateDateBox.Caption = New SharedLibrary.DualStrings("إلى تاريخ", "To Date")
        Me.ToDateDateBox.GridHosting.HostGrid = Me.SectionsGrid
        Me.ToDateDateBox.Location = New System.Drawing.Point(0, 60)
        Me.ToDateDateBox.Name = "ToDateDateBox"
        Me.ToDateDateBox.Size = New System.Drawing.Size(80, 20)
        Me.ToDateDateBox.TabIndex = 3
        '
        'SectionStopCheckBox
        '
        Me.SectionStopCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SectionStopCheckBox.Binding.ReadColumnName = "rstdpsisStop"
        Me.SectionStopCheckBox.Binding.WriteColumnName = "isStop"
        Me.SectionStopCheckBox.Caption = New SharedLibrary.DualStrings("معطل", "Stop")
        Me.SectionStopCheckBox.GridHosting.HostGrid = Me.SectionsGrid
        Me.SectionStopCheckBox.Location = New System.Drawing.Point(0, 80)
        Me.SectionStopCheckBox.Name = "SectionStopCheckBox"
        Me.SectionStopCheckBox.Size = New System.Drawing.Size(56, 16)
        Me.SectionStopCheckBox.TabIndex = 4
        Me.SectionStopCheckBox.Value = False
        '
        'SectionRemarksTextBox
        '
        Me.SectionRemarksTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SectionRemarksTextBox.Binding.ReadColumnName = "rstdpsRemarks"
        Me.SectionRemarksTextBox.Binding.WriteColumnName = "Remarks"
        Me.SectionRemarksTextBox.Caption = New SharedLibrary.DualStrings("ملاحظات", "Remarks")
        Me.SectionRemarksTextBox.GridHosting.HostGrid = Me.SectionsGrid
        Me.SectionRemarksTextBox.Location = New System.Drawing.Point(0, 100)
        Me.SectionRemarksTextBox.Name = "SectionRemarksTextBox"
        Me.SectionRemarksTextBox.Size = New System.Drawing.Size(135, 20)
        Me.SectionRemarksTextBox.TabIndex = 5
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
        Me.Controls.Add(Me.StopCheckBox)
        Me.Controls.Add(Me.SectionsGrid)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.ImeiTextBox)
        Me.Controls.Add(Me.RemarksTextBox)
        Me.Controls.Add(Me.RemarksControlLabel)
        Me.Controls.Add(Me.LatinNameControlLabel)
        Me.Controls.Add(Me.LatinNameTextBox)
        Me.Controls.Add(Me.CodeTextBox)
        Me.Controls.Add(Me.CodeControlLabel)
        Me.Controls.Add(Me.NameControlLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.ImeiControlLabel)
        Me.Controls.Add(Me.PasswordControlLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.MinimumSize = New System.Drawing.Size(488, 416)
        Me.Name = "RSTDeviceProfileForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CType(Me.DeviceProfileDataBinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPOSType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsGrid.GridBinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionsGrid.ResumeLayout(False)
        CType(Me.SectionsComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
