Partial Class frmAdministration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministration))
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.timeCreated = New System.Windows.Forms.DateTimePicker
        Me.dateCreated = New System.Windows.Forms.DateTimePicker
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdFind = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdCreate = New System.Windows.Forms.Button
        Me.cmbNoSubjects = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.cmdLookupTermName = New System.Windows.Forms.Button
        Me.cmdLookupClassCodeT = New System.Windows.Forms.Button
        Me.cmdLookupTermCode = New System.Windows.Forms.Button
        Me.cmbClassCode = New System.Windows.Forms.ComboBox
        Me.txtTermName = New System.Windows.Forms.TextBox
        Me.txtTermCode = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.dateNextTerm = New System.Windows.Forms.DateTimePicker
        Me.Label66 = New System.Windows.Forms.Label
        Me.cmbMidTermDays = New System.Windows.Forms.ComboBox
        Me.cmbTermDays = New System.Windows.Forms.ComboBox
        Me.dateMidTermStart = New System.Windows.Forms.DateTimePicker
        Me.dateTermEnd = New System.Windows.Forms.DateTimePicker
        Me.dateTermStart = New System.Windows.Forms.DateTimePicker
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbDemotionClass = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.cmbPromotionClass = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.cmbTermArchive = New System.Windows.Forms.ComboBox
        Me.txtTermNote = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmdLookupS12 = New System.Windows.Forms.Button
        Me.cmdLookupS11 = New System.Windows.Forms.Button
        Me.cmdLookupS10 = New System.Windows.Forms.Button
        Me.cmdLookupS9 = New System.Windows.Forms.Button
        Me.cmdLookupS8 = New System.Windows.Forms.Button
        Me.cmdLookupS7 = New System.Windows.Forms.Button
        Me.cmdLookupS6 = New System.Windows.Forms.Button
        Me.cmdLookupS5 = New System.Windows.Forms.Button
        Me.cmdLookupS4 = New System.Windows.Forms.Button
        Me.cmdLookupS3 = New System.Windows.Forms.Button
        Me.cmdLookupS2 = New System.Windows.Forms.Button
        Me.txtS12 = New System.Windows.Forms.TextBox
        Me.txtS11 = New System.Windows.Forms.TextBox
        Me.txtS10 = New System.Windows.Forms.TextBox
        Me.txtS9 = New System.Windows.Forms.TextBox
        Me.txtS8 = New System.Windows.Forms.TextBox
        Me.txtS7 = New System.Windows.Forms.TextBox
        Me.txtS6 = New System.Windows.Forms.TextBox
        Me.txtS5 = New System.Windows.Forms.TextBox
        Me.txtS4 = New System.Windows.Forms.TextBox
        Me.txtS3 = New System.Windows.Forms.TextBox
        Me.txtS2 = New System.Windows.Forms.TextBox
        Me.cmdLookupS1 = New System.Windows.Forms.Button
        Me.txtS1 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.cmbS12 = New System.Windows.Forms.ComboBox
        Me.cmbS11 = New System.Windows.Forms.ComboBox
        Me.cmbS10 = New System.Windows.Forms.ComboBox
        Me.cmbS9 = New System.Windows.Forms.ComboBox
        Me.cmbS8 = New System.Windows.Forms.ComboBox
        Me.cmbS7 = New System.Windows.Forms.ComboBox
        Me.cmbS6 = New System.Windows.Forms.ComboBox
        Me.cmbS5 = New System.Windows.Forms.ComboBox
        Me.cmbS4 = New System.Windows.Forms.ComboBox
        Me.cmbS3 = New System.Windows.Forms.ComboBox
        Me.cmbS2 = New System.Windows.Forms.ComboBox
        Me.cmbS1 = New System.Windows.Forms.ComboBox
        Me.cmdLookupFloorType = New System.Windows.Forms.Button
        Me.cmdLookupWallColour = New System.Windows.Forms.Button
        Me.cmdLookupMarkerType = New System.Windows.Forms.Button
        Me.cmdLookupBoardType = New System.Windows.Forms.Button
        Me.txtClassNote = New System.Windows.Forms.TextBox
        Me.cmbFloorType = New System.Windows.Forms.ComboBox
        Me.cmbWallColour = New System.Windows.Forms.ComboBox
        Me.cmbMarkerType = New System.Windows.Forms.ComboBox
        Me.cmbBoardType = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmbAirConditioner = New System.Windows.Forms.ComboBox
        Me.cmbLights = New System.Windows.Forms.ComboBox
        Me.cmbBookShelves = New System.Windows.Forms.ComboBox
        Me.cmbFans = New System.Windows.Forms.ComboBox
        Me.cmbWallClocks = New System.Windows.Forms.ComboBox
        Me.cmbTeacherChairs = New System.Windows.Forms.ComboBox
        Me.cmbTeacherTables = New System.Windows.Forms.ComboBox
        Me.cmbChairs = New System.Windows.Forms.ComboBox
        Me.cmbTables = New System.Windows.Forms.ComboBox
        Me.cmbWindows = New System.Windows.Forms.ComboBox
        Me.cmbDoors = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.cmdLookupClassName = New System.Windows.Forms.Button
        Me.cmdLookupClassCode = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.cmbClassMaster = New System.Windows.Forms.ComboBox
        Me.txtClassEmail = New System.Windows.Forms.TextBox
        Me.txtClassTelephone = New System.Windows.Forms.TextBox
        Me.cmbArchive = New System.Windows.Forms.ComboBox
        Me.cmbDefaultNoTeachers = New System.Windows.Forms.ComboBox
        Me.cmbDefaultSize = New System.Windows.Forms.ComboBox
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.txtClassName = New System.Windows.Forms.TextBox
        Me.txtClassCode = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtMotto = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtMission = New System.Windows.Forms.TextBox
        Me.txtVision = New System.Windows.Forms.TextBox
        Me.cmdLookupSchoolCode = New System.Windows.Forms.Button
        Me.cmdLookupSchoolName = New System.Windows.Forms.Button
        Me.cmdLookupSchoolType = New System.Windows.Forms.Button
        Me.txtContactName = New System.Windows.Forms.TextBox
        Me.dateDateFounded = New System.Windows.Forms.DateTimePicker
        Me.cmbFirstAcaYear = New System.Windows.Forms.ComboBox
        Me.cmbSchoolType = New System.Windows.Forms.ComboBox
        Me.txtSchoolName = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSchoolCode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtSchoolNote = New System.Windows.Forms.TextBox
        Me.txtSchoolFax = New System.Windows.Forms.TextBox
        Me.txtTelephone = New System.Windows.Forms.TextBox
        Me.txtSchoolPostal = New System.Windows.Forms.TextBox
        Me.txtSchoolLocation = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.LovCommand = New System.Data.OleDb.OleDbCommand
        Me.LovConnection = New System.Data.OleDb.OleDbConnection
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.LovDataSet = New System.Data.DataSet
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabSchool = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cmdSavePicture = New System.Windows.Forms.Button
        Me.picSchoolCrest = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.tabClass = New System.Windows.Forms.TabPage
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.cmdGetClassPicture = New System.Windows.Forms.Button
        Me.picClass = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.cmdUserLov = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tabTerm = New System.Windows.Forms.TabPage
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.cmdLpTermDays = New System.Windows.Forms.Button
        Me.cmbNoWeeks = New System.Windows.Forms.ComboBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.cmbHolidays = New System.Windows.Forms.ComboBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.cmdSelectTermDates = New System.Windows.Forms.Button
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.cmdManageThisTermFees = New System.Windows.Forms.Button
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label82 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label83 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.txtClassTermName = New System.Windows.Forms.TextBox
        Me.picClassTerm = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdBack = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Panel19 = New System.Windows.Forms.Panel
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabSchool.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.picSchoolCrest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabClass.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.picClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tabTerm.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.picClassTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label72
        '
        Me.Label72.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Teal
        Me.Label72.Location = New System.Drawing.Point(760, 14)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(70, 14)
        Me.Label72.TabIndex = 41
        Me.Label72.Text = "Created Time"
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Teal
        Me.Label71.Location = New System.Drawing.Point(585, 14)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(68, 14)
        Me.Label71.TabIndex = 40
        Me.Label71.Text = "Created Date"
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Teal
        Me.Label70.Location = New System.Drawing.Point(430, 14)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(42, 14)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "User ID"
        '
        'timeCreated
        '
        Me.timeCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timeCreated.CustomFormat = "H:mm:ss"
        Me.timeCreated.Enabled = False
        Me.timeCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.timeCreated.Location = New System.Drawing.Point(830, 11)
        Me.timeCreated.Name = "timeCreated"
        Me.timeCreated.Size = New System.Drawing.Size(107, 21)
        Me.timeCreated.TabIndex = 38
        '
        'dateCreated
        '
        Me.dateCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateCreated.CustomFormat = "dd/MM/yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(653, 11)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(107, 21)
        Me.dateCreated.TabIndex = 37
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.Location = New System.Drawing.Point(472, 11)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(107, 21)
        Me.txtUserID.TabIndex = 36
        '
        'cmdNew
        '
        Me.cmdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNew.BackColor = System.Drawing.Color.Silver
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.ForeColor = System.Drawing.Color.Teal
        Me.cmdNew.Location = New System.Drawing.Point(478, 518)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(75, 26)
        Me.cmdNew.TabIndex = 8
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.Silver
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(888, 518)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 26)
        Me.cmdClose.TabIndex = 7
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.Color.Silver
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(806, 518)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(75, 26)
        Me.cmdDelete.TabIndex = 6
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdFind
        '
        Me.cmdFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFind.BackColor = System.Drawing.Color.Silver
        Me.cmdFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFind.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFind.ForeColor = System.Drawing.Color.Teal
        Me.cmdFind.Location = New System.Drawing.Point(724, 518)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(75, 26)
        Me.cmdFind.TabIndex = 5
        Me.cmdFind.Text = "&Find"
        Me.cmdFind.UseVisualStyleBackColor = False
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdate.BackColor = System.Drawing.Color.Silver
        Me.cmdUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.Teal
        Me.cmdUpdate.Location = New System.Drawing.Point(642, 518)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(75, 26)
        Me.cmdUpdate.TabIndex = 4
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = False
        '
        'cmdCreate
        '
        Me.cmdCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCreate.BackColor = System.Drawing.Color.Silver
        Me.cmdCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCreate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCreate.ForeColor = System.Drawing.Color.Teal
        Me.cmdCreate.Location = New System.Drawing.Point(560, 518)
        Me.cmdCreate.Name = "cmdCreate"
        Me.cmdCreate.Size = New System.Drawing.Size(75, 26)
        Me.cmdCreate.TabIndex = 3
        Me.cmdCreate.Text = "C&reate"
        Me.cmdCreate.UseVisualStyleBackColor = False
        '
        'cmbNoSubjects
        '
        Me.cmbNoSubjects.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNoSubjects.FormattingEnabled = True
        Me.cmbNoSubjects.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbNoSubjects.Location = New System.Drawing.Point(145, 18)
        Me.cmbNoSubjects.Name = "cmbNoSubjects"
        Me.cmbNoSubjects.Size = New System.Drawing.Size(67, 24)
        Me.cmbNoSubjects.TabIndex = 0
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label62.Location = New System.Drawing.Point(41, 43)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 16)
        Me.Label62.TabIndex = 19
        Me.Label62.Text = "Term"
        '
        'cmbTerm
        '
        Me.cmbTerm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 16
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(84, 39)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(241, 24)
        Me.cmbTerm.TabIndex = 18
        '
        'cmdLookupTermName
        '
        Me.cmdLookupTermName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupTermName.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupTermName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTermName.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTermName.Location = New System.Drawing.Point(326, 66)
        Me.cmdLookupTermName.Name = "cmdLookupTermName"
        Me.cmdLookupTermName.Size = New System.Drawing.Size(22, 20)
        Me.cmdLookupTermName.TabIndex = 4
        Me.cmdLookupTermName.UseVisualStyleBackColor = False
        '
        'cmdLookupClassCodeT
        '
        Me.cmdLookupClassCodeT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupClassCodeT.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupClassCodeT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupClassCodeT.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupClassCodeT.Location = New System.Drawing.Point(326, 90)
        Me.cmdLookupClassCodeT.Name = "cmdLookupClassCodeT"
        Me.cmdLookupClassCodeT.Size = New System.Drawing.Size(22, 20)
        Me.cmdLookupClassCodeT.TabIndex = 6
        Me.cmdLookupClassCodeT.UseVisualStyleBackColor = False
        '
        'cmdLookupTermCode
        '
        Me.cmdLookupTermCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupTermCode.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupTermCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTermCode.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTermCode.Location = New System.Drawing.Point(326, 18)
        Me.cmdLookupTermCode.Name = "cmdLookupTermCode"
        Me.cmdLookupTermCode.Size = New System.Drawing.Size(22, 20)
        Me.cmdLookupTermCode.TabIndex = 1
        Me.cmdLookupTermCode.UseVisualStyleBackColor = False
        '
        'cmbClassCode
        '
        Me.cmbClassCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClassCode.FormattingEnabled = True
        Me.cmbClassCode.ItemHeight = 16
        Me.cmbClassCode.Location = New System.Drawing.Point(84, 87)
        Me.cmbClassCode.Name = "cmbClassCode"
        Me.cmbClassCode.Size = New System.Drawing.Size(70, 24)
        Me.cmbClassCode.TabIndex = 4
        '
        'txtTermName
        '
        Me.txtTermName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTermName.Location = New System.Drawing.Point(84, 65)
        Me.txtTermName.Name = "txtTermName"
        Me.txtTermName.ReadOnly = True
        Me.txtTermName.Size = New System.Drawing.Size(241, 21)
        Me.txtTermName.TabIndex = 3
        '
        'txtTermCode
        '
        Me.txtTermCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTermCode.Location = New System.Drawing.Point(84, 17)
        Me.txtTermCode.Name = "txtTermCode"
        Me.txtTermCode.Size = New System.Drawing.Size(241, 21)
        Me.txtTermCode.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label19.Location = New System.Drawing.Point(14, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 16)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Class Code"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label20.Location = New System.Drawing.Point(6, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 16)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Term Name"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label23.Location = New System.Drawing.Point(11, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 16)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Term Code"
        '
        'dateNextTerm
        '
        Me.dateNextTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateNextTerm.CustomFormat = "dd/MM/yyyy"
        Me.dateNextTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateNextTerm.Location = New System.Drawing.Point(140, 182)
        Me.dateNextTerm.Name = "dateNextTerm"
        Me.dateNextTerm.Size = New System.Drawing.Size(107, 21)
        Me.dateNextTerm.TabIndex = 5
        '
        'Label66
        '
        Me.Label66.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label66.Location = New System.Drawing.Point(20, 184)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(105, 16)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "Next Term Begins"
        '
        'cmbMidTermDays
        '
        Me.cmbMidTermDays.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMidTermDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMidTermDays.FormattingEnabled = True
        Me.cmbMidTermDays.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5"})
        Me.cmbMidTermDays.Location = New System.Drawing.Point(140, 104)
        Me.cmbMidTermDays.Name = "cmbMidTermDays"
        Me.cmbMidTermDays.Size = New System.Drawing.Size(107, 24)
        Me.cmbMidTermDays.TabIndex = 4
        '
        'cmbTermDays
        '
        Me.cmbTermDays.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTermDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermDays.FormattingEnabled = True
        Me.cmbTermDays.Items.AddRange(New Object() {"", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90"})
        Me.cmbTermDays.Location = New System.Drawing.Point(140, 55)
        Me.cmbTermDays.Name = "cmbTermDays"
        Me.cmbTermDays.Size = New System.Drawing.Size(83, 24)
        Me.cmbTermDays.TabIndex = 2
        '
        'dateMidTermStart
        '
        Me.dateMidTermStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateMidTermStart.CustomFormat = "dd/MM/yyyy"
        Me.dateMidTermStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateMidTermStart.Location = New System.Drawing.Point(140, 81)
        Me.dateMidTermStart.Name = "dateMidTermStart"
        Me.dateMidTermStart.Size = New System.Drawing.Size(107, 21)
        Me.dateMidTermStart.TabIndex = 3
        '
        'dateTermEnd
        '
        Me.dateTermEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateTermEnd.CustomFormat = "dd/MM/yyyy"
        Me.dateTermEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTermEnd.Location = New System.Drawing.Point(140, 32)
        Me.dateTermEnd.Name = "dateTermEnd"
        Me.dateTermEnd.Size = New System.Drawing.Size(107, 21)
        Me.dateTermEnd.TabIndex = 1
        '
        'dateTermStart
        '
        Me.dateTermStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateTermStart.CustomFormat = "dd/MM/yyyy"
        Me.dateTermStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTermStart.Location = New System.Drawing.Point(140, 9)
        Me.dateTermStart.Name = "dateTermStart"
        Me.dateTermStart.Size = New System.Drawing.Size(107, 21)
        Me.dateTermStart.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label14.Location = New System.Drawing.Point(59, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 16)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Term Days"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label15.Location = New System.Drawing.Point(33, 83)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 16)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Mid Term Start"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label16.Location = New System.Drawing.Point(35, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 16)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Mid Term Days"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label21.Location = New System.Drawing.Point(65, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 16)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Term End"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label22.Location = New System.Drawing.Point(57, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 16)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Term Start"
        '
        'cmbDemotionClass
        '
        Me.cmbDemotionClass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDemotionClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDemotionClass.FormattingEnabled = True
        Me.cmbDemotionClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbDemotionClass.Location = New System.Drawing.Point(84, 27)
        Me.cmbDemotionClass.Name = "cmbDemotionClass"
        Me.cmbDemotionClass.Size = New System.Drawing.Size(241, 24)
        Me.cmbDemotionClass.TabIndex = 1
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label68.Location = New System.Drawing.Point(15, 31)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 16)
        Me.Label68.TabIndex = 27
        Me.Label68.Text = "Dem Class"
        '
        'cmbPromotionClass
        '
        Me.cmbPromotionClass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPromotionClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPromotionClass.FormattingEnabled = True
        Me.cmbPromotionClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbPromotionClass.Location = New System.Drawing.Point(84, 56)
        Me.cmbPromotionClass.Name = "cmbPromotionClass"
        Me.cmbPromotionClass.Size = New System.Drawing.Size(241, 24)
        Me.cmbPromotionClass.TabIndex = 2
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label67.Location = New System.Drawing.Point(11, 60)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(67, 16)
        Me.Label67.TabIndex = 25
        Me.Label67.Text = "Prom Class"
        '
        'cmbTermArchive
        '
        Me.cmbTermArchive.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTermArchive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermArchive.FormattingEnabled = True
        Me.cmbTermArchive.Items.AddRange(New Object() {"", "Closed", "Open"})
        Me.cmbTermArchive.Location = New System.Drawing.Point(84, 85)
        Me.cmbTermArchive.Name = "cmbTermArchive"
        Me.cmbTermArchive.Size = New System.Drawing.Size(241, 24)
        Me.cmbTermArchive.TabIndex = 3
        '
        'txtTermNote
        '
        Me.txtTermNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTermNote.Location = New System.Drawing.Point(84, 115)
        Me.txtTermNote.MaxLength = 100
        Me.txtTermNote.Multiline = True
        Me.txtTermNote.Name = "txtTermNote"
        Me.txtTermNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTermNote.Size = New System.Drawing.Size(241, 82)
        Me.txtTermNote.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label25.Location = New System.Drawing.Point(43, 115)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 16)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Note"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label17.Location = New System.Drawing.Point(29, 89)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 16)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Archive"
        '
        'cmdLookupS12
        '
        Me.cmdLookupS12.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS12.Enabled = False
        Me.cmdLookupS12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS12.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS12.Location = New System.Drawing.Point(265, 283)
        Me.cmdLookupS12.Name = "cmdLookupS12"
        Me.cmdLookupS12.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS12.TabIndex = 23
        Me.cmdLookupS12.UseVisualStyleBackColor = False
        '
        'cmdLookupS11
        '
        Me.cmdLookupS11.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS11.Enabled = False
        Me.cmdLookupS11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS11.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS11.Location = New System.Drawing.Point(265, 259)
        Me.cmdLookupS11.Name = "cmdLookupS11"
        Me.cmdLookupS11.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS11.TabIndex = 21
        Me.cmdLookupS11.UseVisualStyleBackColor = False
        '
        'cmdLookupS10
        '
        Me.cmdLookupS10.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS10.Enabled = False
        Me.cmdLookupS10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS10.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS10.Location = New System.Drawing.Point(265, 235)
        Me.cmdLookupS10.Name = "cmdLookupS10"
        Me.cmdLookupS10.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS10.TabIndex = 19
        Me.cmdLookupS10.UseVisualStyleBackColor = False
        '
        'cmdLookupS9
        '
        Me.cmdLookupS9.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS9.Enabled = False
        Me.cmdLookupS9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS9.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS9.Location = New System.Drawing.Point(265, 211)
        Me.cmdLookupS9.Name = "cmdLookupS9"
        Me.cmdLookupS9.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS9.TabIndex = 17
        Me.cmdLookupS9.UseVisualStyleBackColor = False
        '
        'cmdLookupS8
        '
        Me.cmdLookupS8.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS8.Enabled = False
        Me.cmdLookupS8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS8.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS8.Location = New System.Drawing.Point(265, 187)
        Me.cmdLookupS8.Name = "cmdLookupS8"
        Me.cmdLookupS8.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS8.TabIndex = 15
        Me.cmdLookupS8.UseVisualStyleBackColor = False
        '
        'cmdLookupS7
        '
        Me.cmdLookupS7.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS7.Enabled = False
        Me.cmdLookupS7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS7.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS7.Location = New System.Drawing.Point(265, 163)
        Me.cmdLookupS7.Name = "cmdLookupS7"
        Me.cmdLookupS7.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS7.TabIndex = 13
        Me.cmdLookupS7.UseVisualStyleBackColor = False
        '
        'cmdLookupS6
        '
        Me.cmdLookupS6.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS6.Enabled = False
        Me.cmdLookupS6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS6.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS6.Location = New System.Drawing.Point(265, 139)
        Me.cmdLookupS6.Name = "cmdLookupS6"
        Me.cmdLookupS6.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS6.TabIndex = 11
        Me.cmdLookupS6.UseVisualStyleBackColor = False
        '
        'cmdLookupS5
        '
        Me.cmdLookupS5.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS5.Enabled = False
        Me.cmdLookupS5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS5.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS5.Location = New System.Drawing.Point(265, 115)
        Me.cmdLookupS5.Name = "cmdLookupS5"
        Me.cmdLookupS5.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS5.TabIndex = 9
        Me.cmdLookupS5.UseVisualStyleBackColor = False
        '
        'cmdLookupS4
        '
        Me.cmdLookupS4.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS4.Enabled = False
        Me.cmdLookupS4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS4.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS4.Location = New System.Drawing.Point(265, 91)
        Me.cmdLookupS4.Name = "cmdLookupS4"
        Me.cmdLookupS4.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS4.TabIndex = 7
        Me.cmdLookupS4.UseVisualStyleBackColor = False
        '
        'cmdLookupS3
        '
        Me.cmdLookupS3.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS3.Enabled = False
        Me.cmdLookupS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS3.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS3.Location = New System.Drawing.Point(265, 67)
        Me.cmdLookupS3.Name = "cmdLookupS3"
        Me.cmdLookupS3.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS3.TabIndex = 5
        Me.cmdLookupS3.UseVisualStyleBackColor = False
        '
        'cmdLookupS2
        '
        Me.cmdLookupS2.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS2.Enabled = False
        Me.cmdLookupS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS2.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS2.Location = New System.Drawing.Point(265, 43)
        Me.cmdLookupS2.Name = "cmdLookupS2"
        Me.cmdLookupS2.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS2.TabIndex = 3
        Me.cmdLookupS2.UseVisualStyleBackColor = False
        '
        'txtS12
        '
        Me.txtS12.Location = New System.Drawing.Point(109, 280)
        Me.txtS12.Name = "txtS12"
        Me.txtS12.ReadOnly = True
        Me.txtS12.Size = New System.Drawing.Size(178, 21)
        Me.txtS12.TabIndex = 46
        '
        'txtS11
        '
        Me.txtS11.Location = New System.Drawing.Point(109, 256)
        Me.txtS11.Name = "txtS11"
        Me.txtS11.ReadOnly = True
        Me.txtS11.Size = New System.Drawing.Size(178, 21)
        Me.txtS11.TabIndex = 45
        '
        'txtS10
        '
        Me.txtS10.Location = New System.Drawing.Point(109, 232)
        Me.txtS10.Name = "txtS10"
        Me.txtS10.ReadOnly = True
        Me.txtS10.Size = New System.Drawing.Size(178, 21)
        Me.txtS10.TabIndex = 44
        '
        'txtS9
        '
        Me.txtS9.Location = New System.Drawing.Point(109, 208)
        Me.txtS9.Name = "txtS9"
        Me.txtS9.ReadOnly = True
        Me.txtS9.Size = New System.Drawing.Size(178, 21)
        Me.txtS9.TabIndex = 43
        '
        'txtS8
        '
        Me.txtS8.Location = New System.Drawing.Point(109, 184)
        Me.txtS8.Name = "txtS8"
        Me.txtS8.ReadOnly = True
        Me.txtS8.Size = New System.Drawing.Size(178, 21)
        Me.txtS8.TabIndex = 42
        '
        'txtS7
        '
        Me.txtS7.Location = New System.Drawing.Point(109, 160)
        Me.txtS7.Name = "txtS7"
        Me.txtS7.ReadOnly = True
        Me.txtS7.Size = New System.Drawing.Size(178, 21)
        Me.txtS7.TabIndex = 41
        '
        'txtS6
        '
        Me.txtS6.Location = New System.Drawing.Point(109, 136)
        Me.txtS6.Name = "txtS6"
        Me.txtS6.ReadOnly = True
        Me.txtS6.Size = New System.Drawing.Size(178, 21)
        Me.txtS6.TabIndex = 40
        '
        'txtS5
        '
        Me.txtS5.Location = New System.Drawing.Point(109, 112)
        Me.txtS5.Name = "txtS5"
        Me.txtS5.ReadOnly = True
        Me.txtS5.Size = New System.Drawing.Size(178, 21)
        Me.txtS5.TabIndex = 39
        '
        'txtS4
        '
        Me.txtS4.Location = New System.Drawing.Point(109, 88)
        Me.txtS4.Name = "txtS4"
        Me.txtS4.ReadOnly = True
        Me.txtS4.Size = New System.Drawing.Size(178, 21)
        Me.txtS4.TabIndex = 38
        '
        'txtS3
        '
        Me.txtS3.Location = New System.Drawing.Point(109, 64)
        Me.txtS3.Name = "txtS3"
        Me.txtS3.ReadOnly = True
        Me.txtS3.Size = New System.Drawing.Size(178, 21)
        Me.txtS3.TabIndex = 37
        '
        'txtS2
        '
        Me.txtS2.Location = New System.Drawing.Point(109, 40)
        Me.txtS2.Name = "txtS2"
        Me.txtS2.ReadOnly = True
        Me.txtS2.Size = New System.Drawing.Size(178, 21)
        Me.txtS2.TabIndex = 36
        '
        'cmdLookupS1
        '
        Me.cmdLookupS1.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupS1.Enabled = False
        Me.cmdLookupS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS1.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS1.Location = New System.Drawing.Point(265, 19)
        Me.cmdLookupS1.Name = "cmdLookupS1"
        Me.cmdLookupS1.Size = New System.Drawing.Size(20, 14)
        Me.cmdLookupS1.TabIndex = 1
        Me.cmdLookupS1.UseVisualStyleBackColor = False
        '
        'txtS1
        '
        Me.txtS1.Location = New System.Drawing.Point(109, 16)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.ReadOnly = True
        Me.txtS1.Size = New System.Drawing.Size(178, 21)
        Me.txtS1.TabIndex = 35
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(8, 282)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 16)
        Me.Label63.TabIndex = 34
        Me.Label63.Text = "12"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(8, 258)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 16)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "11"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(14, 186)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(15, 16)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "8"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(14, 210)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(15, 16)
        Me.Label56.TabIndex = 31
        Me.Label56.Text = "9"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(8, 234)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(22, 16)
        Me.Label57.TabIndex = 30
        Me.Label57.Text = "10"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(14, 162)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 16)
        Me.Label58.TabIndex = 29
        Me.Label58.Text = "7"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(14, 138)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(15, 16)
        Me.Label59.TabIndex = 28
        Me.Label59.Text = "6"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(14, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 16)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "3"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(14, 90)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(15, 16)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "4"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(14, 114)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 16)
        Me.Label51.TabIndex = 25
        Me.Label51.Text = "5"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(14, 42)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 16)
        Me.Label52.TabIndex = 24
        Me.Label52.Text = "2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(14, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(15, 16)
        Me.Label53.TabIndex = 23
        Me.Label53.Text = "1"
        '
        'cmbS12
        '
        Me.cmbS12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS12.Enabled = False
        Me.cmbS12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS12.FormattingEnabled = True
        Me.cmbS12.Location = New System.Drawing.Point(43, 280)
        Me.cmbS12.Name = "cmbS12"
        Me.cmbS12.Size = New System.Drawing.Size(63, 21)
        Me.cmbS12.TabIndex = 22
        '
        'cmbS11
        '
        Me.cmbS11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS11.Enabled = False
        Me.cmbS11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS11.FormattingEnabled = True
        Me.cmbS11.Location = New System.Drawing.Point(43, 256)
        Me.cmbS11.Name = "cmbS11"
        Me.cmbS11.Size = New System.Drawing.Size(63, 21)
        Me.cmbS11.TabIndex = 20
        '
        'cmbS10
        '
        Me.cmbS10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS10.Enabled = False
        Me.cmbS10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS10.FormattingEnabled = True
        Me.cmbS10.Location = New System.Drawing.Point(43, 232)
        Me.cmbS10.Name = "cmbS10"
        Me.cmbS10.Size = New System.Drawing.Size(63, 21)
        Me.cmbS10.TabIndex = 18
        '
        'cmbS9
        '
        Me.cmbS9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS9.Enabled = False
        Me.cmbS9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS9.FormattingEnabled = True
        Me.cmbS9.Location = New System.Drawing.Point(43, 208)
        Me.cmbS9.Name = "cmbS9"
        Me.cmbS9.Size = New System.Drawing.Size(63, 21)
        Me.cmbS9.TabIndex = 16
        '
        'cmbS8
        '
        Me.cmbS8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS8.Enabled = False
        Me.cmbS8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS8.FormattingEnabled = True
        Me.cmbS8.Location = New System.Drawing.Point(43, 184)
        Me.cmbS8.Name = "cmbS8"
        Me.cmbS8.Size = New System.Drawing.Size(63, 21)
        Me.cmbS8.TabIndex = 14
        '
        'cmbS7
        '
        Me.cmbS7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS7.Enabled = False
        Me.cmbS7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS7.FormattingEnabled = True
        Me.cmbS7.Location = New System.Drawing.Point(43, 160)
        Me.cmbS7.Name = "cmbS7"
        Me.cmbS7.Size = New System.Drawing.Size(63, 21)
        Me.cmbS7.TabIndex = 12
        '
        'cmbS6
        '
        Me.cmbS6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS6.Enabled = False
        Me.cmbS6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS6.FormattingEnabled = True
        Me.cmbS6.Location = New System.Drawing.Point(43, 136)
        Me.cmbS6.Name = "cmbS6"
        Me.cmbS6.Size = New System.Drawing.Size(63, 21)
        Me.cmbS6.TabIndex = 10
        '
        'cmbS5
        '
        Me.cmbS5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS5.Enabled = False
        Me.cmbS5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS5.FormattingEnabled = True
        Me.cmbS5.Location = New System.Drawing.Point(43, 112)
        Me.cmbS5.Name = "cmbS5"
        Me.cmbS5.Size = New System.Drawing.Size(63, 21)
        Me.cmbS5.TabIndex = 8
        '
        'cmbS4
        '
        Me.cmbS4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS4.Enabled = False
        Me.cmbS4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS4.FormattingEnabled = True
        Me.cmbS4.Location = New System.Drawing.Point(43, 88)
        Me.cmbS4.Name = "cmbS4"
        Me.cmbS4.Size = New System.Drawing.Size(63, 21)
        Me.cmbS4.TabIndex = 6
        '
        'cmbS3
        '
        Me.cmbS3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS3.Enabled = False
        Me.cmbS3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS3.FormattingEnabled = True
        Me.cmbS3.Location = New System.Drawing.Point(43, 64)
        Me.cmbS3.Name = "cmbS3"
        Me.cmbS3.Size = New System.Drawing.Size(63, 21)
        Me.cmbS3.TabIndex = 4
        '
        'cmbS2
        '
        Me.cmbS2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS2.Enabled = False
        Me.cmbS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS2.FormattingEnabled = True
        Me.cmbS2.Location = New System.Drawing.Point(43, 40)
        Me.cmbS2.Name = "cmbS2"
        Me.cmbS2.Size = New System.Drawing.Size(63, 21)
        Me.cmbS2.TabIndex = 2
        '
        'cmbS1
        '
        Me.cmbS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS1.Enabled = False
        Me.cmbS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS1.FormattingEnabled = True
        Me.cmbS1.Location = New System.Drawing.Point(43, 16)
        Me.cmbS1.Name = "cmbS1"
        Me.cmbS1.Size = New System.Drawing.Size(63, 21)
        Me.cmbS1.TabIndex = 0
        '
        'cmdLookupFloorType
        '
        Me.cmdLookupFloorType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupFloorType.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupFloorType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupFloorType.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupFloorType.Location = New System.Drawing.Point(294, 109)
        Me.cmdLookupFloorType.Name = "cmdLookupFloorType"
        Me.cmdLookupFloorType.Size = New System.Drawing.Size(24, 23)
        Me.cmdLookupFloorType.TabIndex = 7
        Me.cmdLookupFloorType.UseVisualStyleBackColor = False
        '
        'cmdLookupWallColour
        '
        Me.cmdLookupWallColour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupWallColour.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupWallColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupWallColour.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupWallColour.Location = New System.Drawing.Point(294, 83)
        Me.cmdLookupWallColour.Name = "cmdLookupWallColour"
        Me.cmdLookupWallColour.Size = New System.Drawing.Size(24, 23)
        Me.cmdLookupWallColour.TabIndex = 5
        Me.cmdLookupWallColour.UseVisualStyleBackColor = False
        '
        'cmdLookupMarkerType
        '
        Me.cmdLookupMarkerType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupMarkerType.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupMarkerType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupMarkerType.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupMarkerType.Location = New System.Drawing.Point(294, 57)
        Me.cmdLookupMarkerType.Name = "cmdLookupMarkerType"
        Me.cmdLookupMarkerType.Size = New System.Drawing.Size(24, 23)
        Me.cmdLookupMarkerType.TabIndex = 3
        Me.cmdLookupMarkerType.UseVisualStyleBackColor = False
        '
        'cmdLookupBoardType
        '
        Me.cmdLookupBoardType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupBoardType.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupBoardType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupBoardType.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupBoardType.Location = New System.Drawing.Point(294, 31)
        Me.cmdLookupBoardType.Name = "cmdLookupBoardType"
        Me.cmdLookupBoardType.Size = New System.Drawing.Size(24, 23)
        Me.cmdLookupBoardType.TabIndex = 1
        Me.cmdLookupBoardType.UseVisualStyleBackColor = False
        '
        'txtClassNote
        '
        Me.txtClassNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtClassNote.Location = New System.Drawing.Point(96, 135)
        Me.txtClassNote.MaxLength = 100
        Me.txtClassNote.Multiline = True
        Me.txtClassNote.Name = "txtClassNote"
        Me.txtClassNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtClassNote.Size = New System.Drawing.Size(197, 39)
        Me.txtClassNote.TabIndex = 8
        '
        'cmbFloorType
        '
        Me.cmbFloorType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFloorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFloorType.FormattingEnabled = True
        Me.cmbFloorType.Location = New System.Drawing.Point(96, 108)
        Me.cmbFloorType.Name = "cmbFloorType"
        Me.cmbFloorType.Size = New System.Drawing.Size(197, 24)
        Me.cmbFloorType.TabIndex = 6
        '
        'cmbWallColour
        '
        Me.cmbWallColour.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbWallColour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWallColour.FormattingEnabled = True
        Me.cmbWallColour.Location = New System.Drawing.Point(96, 82)
        Me.cmbWallColour.Name = "cmbWallColour"
        Me.cmbWallColour.Size = New System.Drawing.Size(197, 24)
        Me.cmbWallColour.TabIndex = 4
        '
        'cmbMarkerType
        '
        Me.cmbMarkerType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMarkerType.FormattingEnabled = True
        Me.cmbMarkerType.Location = New System.Drawing.Point(96, 56)
        Me.cmbMarkerType.Name = "cmbMarkerType"
        Me.cmbMarkerType.Size = New System.Drawing.Size(197, 24)
        Me.cmbMarkerType.TabIndex = 2
        '
        'cmbBoardType
        '
        Me.cmbBoardType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBoardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBoardType.FormattingEnabled = True
        Me.cmbBoardType.Location = New System.Drawing.Point(96, 30)
        Me.cmbBoardType.Name = "cmbBoardType"
        Me.cmbBoardType.Size = New System.Drawing.Size(197, 24)
        Me.cmbBoardType.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Teal
        Me.Label30.Location = New System.Drawing.Point(19, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 16)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "Board Type"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Teal
        Me.Label46.Location = New System.Drawing.Point(12, 60)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(77, 16)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "Marker Type"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Teal
        Me.Label39.Location = New System.Drawing.Point(18, 86)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 16)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "Wall Colour"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Teal
        Me.Label38.Location = New System.Drawing.Point(24, 112)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 16)
        Me.Label38.TabIndex = 43
        Me.Label38.Text = "Floor Type"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Teal
        Me.Label26.Location = New System.Drawing.Point(54, 138)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 16)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Note"
        '
        'cmbAirConditioner
        '
        Me.cmbAirConditioner.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAirConditioner.ForeColor = System.Drawing.Color.Maroon
        Me.cmbAirConditioner.FormattingEnabled = True
        Me.cmbAirConditioner.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbAirConditioner.Location = New System.Drawing.Point(114, 342)
        Me.cmbAirConditioner.Name = "cmbAirConditioner"
        Me.cmbAirConditioner.Size = New System.Drawing.Size(59, 24)
        Me.cmbAirConditioner.TabIndex = 10
        '
        'cmbLights
        '
        Me.cmbLights.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLights.ForeColor = System.Drawing.Color.Maroon
        Me.cmbLights.FormattingEnabled = True
        Me.cmbLights.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbLights.Location = New System.Drawing.Point(114, 310)
        Me.cmbLights.Name = "cmbLights"
        Me.cmbLights.Size = New System.Drawing.Size(59, 24)
        Me.cmbLights.TabIndex = 9
        '
        'cmbBookShelves
        '
        Me.cmbBookShelves.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookShelves.ForeColor = System.Drawing.Color.Maroon
        Me.cmbBookShelves.FormattingEnabled = True
        Me.cmbBookShelves.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30 ", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbBookShelves.Location = New System.Drawing.Point(114, 278)
        Me.cmbBookShelves.Name = "cmbBookShelves"
        Me.cmbBookShelves.Size = New System.Drawing.Size(59, 24)
        Me.cmbBookShelves.TabIndex = 8
        '
        'cmbFans
        '
        Me.cmbFans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFans.ForeColor = System.Drawing.Color.Maroon
        Me.cmbFans.FormattingEnabled = True
        Me.cmbFans.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbFans.Location = New System.Drawing.Point(114, 246)
        Me.cmbFans.Name = "cmbFans"
        Me.cmbFans.Size = New System.Drawing.Size(59, 24)
        Me.cmbFans.TabIndex = 7
        '
        'cmbWallClocks
        '
        Me.cmbWallClocks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWallClocks.ForeColor = System.Drawing.Color.Maroon
        Me.cmbWallClocks.FormattingEnabled = True
        Me.cmbWallClocks.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbWallClocks.Location = New System.Drawing.Point(114, 214)
        Me.cmbWallClocks.Name = "cmbWallClocks"
        Me.cmbWallClocks.Size = New System.Drawing.Size(59, 24)
        Me.cmbWallClocks.TabIndex = 6
        '
        'cmbTeacherChairs
        '
        Me.cmbTeacherChairs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTeacherChairs.ForeColor = System.Drawing.Color.Maroon
        Me.cmbTeacherChairs.FormattingEnabled = True
        Me.cmbTeacherChairs.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbTeacherChairs.Location = New System.Drawing.Point(114, 182)
        Me.cmbTeacherChairs.Name = "cmbTeacherChairs"
        Me.cmbTeacherChairs.Size = New System.Drawing.Size(59, 24)
        Me.cmbTeacherChairs.TabIndex = 5
        '
        'cmbTeacherTables
        '
        Me.cmbTeacherTables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTeacherTables.ForeColor = System.Drawing.Color.Maroon
        Me.cmbTeacherTables.FormattingEnabled = True
        Me.cmbTeacherTables.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbTeacherTables.Location = New System.Drawing.Point(114, 150)
        Me.cmbTeacherTables.Name = "cmbTeacherTables"
        Me.cmbTeacherTables.Size = New System.Drawing.Size(59, 24)
        Me.cmbTeacherTables.TabIndex = 4
        '
        'cmbChairs
        '
        Me.cmbChairs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChairs.ForeColor = System.Drawing.Color.Maroon
        Me.cmbChairs.FormattingEnabled = True
        Me.cmbChairs.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30 ", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbChairs.Location = New System.Drawing.Point(114, 118)
        Me.cmbChairs.Name = "cmbChairs"
        Me.cmbChairs.Size = New System.Drawing.Size(59, 24)
        Me.cmbChairs.TabIndex = 3
        '
        'cmbTables
        '
        Me.cmbTables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTables.ForeColor = System.Drawing.Color.Maroon
        Me.cmbTables.FormattingEnabled = True
        Me.cmbTables.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30 ", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbTables.Location = New System.Drawing.Point(114, 86)
        Me.cmbTables.Name = "cmbTables"
        Me.cmbTables.Size = New System.Drawing.Size(59, 24)
        Me.cmbTables.TabIndex = 2
        '
        'cmbWindows
        '
        Me.cmbWindows.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWindows.ForeColor = System.Drawing.Color.Maroon
        Me.cmbWindows.FormattingEnabled = True
        Me.cmbWindows.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbWindows.Location = New System.Drawing.Point(114, 54)
        Me.cmbWindows.Name = "cmbWindows"
        Me.cmbWindows.Size = New System.Drawing.Size(59, 24)
        Me.cmbWindows.TabIndex = 1
        '
        'cmbDoors
        '
        Me.cmbDoors.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDoors.ForeColor = System.Drawing.Color.Maroon
        Me.cmbDoors.FormattingEnabled = True
        Me.cmbDoors.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbDoors.Location = New System.Drawing.Point(114, 22)
        Me.cmbDoors.Name = "cmbDoors"
        Me.cmbDoors.Size = New System.Drawing.Size(59, 24)
        Me.cmbDoors.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label33.Location = New System.Drawing.Point(67, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 16)
        Me.Label33.TabIndex = 28
        Me.Label33.Text = "Doors"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label27.Location = New System.Drawing.Point(50, 58)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 16)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Windows"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label28.Location = New System.Drawing.Point(17, 346)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(91, 16)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "Air Conditioner"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label37.Location = New System.Drawing.Point(21, 186)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(87, 16)
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "Teacher Chairs"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label29.Location = New System.Drawing.Point(76, 250)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 16)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "Fans"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label45.Location = New System.Drawing.Point(67, 122)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 16)
        Me.Label45.TabIndex = 36
        Me.Label45.Text = "Chairs"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label42.Location = New System.Drawing.Point(66, 90)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(42, 16)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "Tables"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label41.Location = New System.Drawing.Point(28, 282)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 16)
        Me.Label41.TabIndex = 40
        Me.Label41.Text = "Book Shelves"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label40.Location = New System.Drawing.Point(38, 218)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 16)
        Me.Label40.TabIndex = 41
        Me.Label40.Text = "Wall Clocks"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label43.Location = New System.Drawing.Point(20, 154)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(88, 16)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "Teacher Tables"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label44.Location = New System.Drawing.Point(67, 314)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 16)
        Me.Label44.TabIndex = 37
        Me.Label44.Text = "Lights"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Teal
        Me.Label65.Location = New System.Drawing.Point(59, 52)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(34, 16)
        Me.Label65.TabIndex = 54
        Me.Label65.Text = "Class"
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.ItemHeight = 16
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(99, 48)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(218, 24)
        Me.cmbClass.TabIndex = 53
        '
        'cmdLookupClassName
        '
        Me.cmdLookupClassName.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupClassName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupClassName.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupClassName.Location = New System.Drawing.Point(319, 82)
        Me.cmdLookupClassName.Name = "cmdLookupClassName"
        Me.cmdLookupClassName.Size = New System.Drawing.Size(24, 20)
        Me.cmdLookupClassName.TabIndex = 4
        Me.cmdLookupClassName.UseVisualStyleBackColor = False
        '
        'cmdLookupClassCode
        '
        Me.cmdLookupClassCode.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupClassCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupClassCode.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupClassCode.Location = New System.Drawing.Point(319, 18)
        Me.cmdLookupClassCode.Name = "cmdLookupClassCode"
        Me.cmdLookupClassCode.Size = New System.Drawing.Size(24, 20)
        Me.cmdLookupClassCode.TabIndex = 1
        Me.cmdLookupClassCode.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.Teal
        Me.Label54.Location = New System.Drawing.Point(11, 189)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(74, 16)
        Me.Label54.TabIndex = 52
        Me.Label54.Text = "Coordinator"
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Teal
        Me.Label60.Location = New System.Drawing.Point(21, 125)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(64, 16)
        Me.Label60.TabIndex = 51
        Me.Label60.Text = "Telephone"
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Teal
        Me.Label61.Location = New System.Drawing.Point(48, 157)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(37, 16)
        Me.Label61.TabIndex = 50
        Me.Label61.Text = "Email"
        '
        'cmbClassMaster
        '
        Me.cmbClassMaster.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbClassMaster.FormattingEnabled = True
        Me.cmbClassMaster.ItemHeight = 16
        Me.cmbClassMaster.Location = New System.Drawing.Point(91, 185)
        Me.cmbClassMaster.Name = "cmbClassMaster"
        Me.cmbClassMaster.Size = New System.Drawing.Size(218, 24)
        Me.cmbClassMaster.TabIndex = 11
        '
        'txtClassEmail
        '
        Me.txtClassEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtClassEmail.Location = New System.Drawing.Point(91, 155)
        Me.txtClassEmail.Name = "txtClassEmail"
        Me.txtClassEmail.Size = New System.Drawing.Size(218, 21)
        Me.txtClassEmail.TabIndex = 10
        '
        'txtClassTelephone
        '
        Me.txtClassTelephone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtClassTelephone.Location = New System.Drawing.Point(91, 123)
        Me.txtClassTelephone.Name = "txtClassTelephone"
        Me.txtClassTelephone.Size = New System.Drawing.Size(218, 21)
        Me.txtClassTelephone.TabIndex = 9
        '
        'cmbArchive
        '
        Me.cmbArchive.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbArchive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArchive.FormattingEnabled = True
        Me.cmbArchive.ItemHeight = 16
        Me.cmbArchive.Items.AddRange(New Object() {"", "Closed", "Open"})
        Me.cmbArchive.Location = New System.Drawing.Point(91, 89)
        Me.cmbArchive.Name = "cmbArchive"
        Me.cmbArchive.Size = New System.Drawing.Size(218, 24)
        Me.cmbArchive.TabIndex = 7
        '
        'cmbDefaultNoTeachers
        '
        Me.cmbDefaultNoTeachers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDefaultNoTeachers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefaultNoTeachers.FormattingEnabled = True
        Me.cmbDefaultNoTeachers.ItemHeight = 16
        Me.cmbDefaultNoTeachers.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5"})
        Me.cmbDefaultNoTeachers.Location = New System.Drawing.Point(91, 57)
        Me.cmbDefaultNoTeachers.Name = "cmbDefaultNoTeachers"
        Me.cmbDefaultNoTeachers.Size = New System.Drawing.Size(218, 24)
        Me.cmbDefaultNoTeachers.TabIndex = 6
        '
        'cmbDefaultSize
        '
        Me.cmbDefaultSize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDefaultSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefaultSize.FormattingEnabled = True
        Me.cmbDefaultSize.ItemHeight = 16
        Me.cmbDefaultSize.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30 ", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbDefaultSize.Location = New System.Drawing.Point(91, 25)
        Me.cmbDefaultSize.Name = "cmbDefaultSize"
        Me.cmbDefaultSize.Size = New System.Drawing.Size(218, 24)
        Me.cmbDefaultSize.TabIndex = 5
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.ItemHeight = 16
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(99, 112)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(218, 24)
        Me.cmbAcademicYear.TabIndex = 4
        '
        'txtClassName
        '
        Me.txtClassName.Location = New System.Drawing.Point(99, 82)
        Me.txtClassName.Name = "txtClassName"
        Me.txtClassName.ReadOnly = True
        Me.txtClassName.Size = New System.Drawing.Size(218, 21)
        Me.txtClassName.TabIndex = 3
        '
        'txtClassCode
        '
        Me.txtClassCode.Location = New System.Drawing.Point(99, 18)
        Me.txtClassCode.Name = "txtClassCode"
        Me.txtClassCode.Size = New System.Drawing.Size(218, 21)
        Me.txtClassCode.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Teal
        Me.Label36.Location = New System.Drawing.Point(29, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 16)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = "Class Code"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Teal
        Me.Label35.Location = New System.Drawing.Point(24, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 16)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "Class Name"
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Teal
        Me.Label48.Location = New System.Drawing.Point(36, 93)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(49, 16)
        Me.Label48.TabIndex = 45
        Me.Label48.Text = "Archive"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Teal
        Me.Label32.Location = New System.Drawing.Point(38, 116)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 16)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "Aca Year"
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Teal
        Me.Label31.Location = New System.Drawing.Point(12, 29)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 16)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "Default Size"
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Teal
        Me.Label34.Location = New System.Drawing.Point(29, 61)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 16)
        Me.Label34.TabIndex = 27
        Me.Label34.Text = "Teachers"
        '
        'txtMotto
        '
        Me.txtMotto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMotto.Location = New System.Drawing.Point(101, 19)
        Me.txtMotto.Name = "txtMotto"
        Me.txtMotto.Size = New System.Drawing.Size(261, 21)
        Me.txtMotto.TabIndex = 0
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.Teal
        Me.Label69.Location = New System.Drawing.Point(52, 21)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(43, 16)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "Motto"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Teal
        Me.Label11.Location = New System.Drawing.Point(46, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 16)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Mission"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Teal
        Me.Label10.Location = New System.Drawing.Point(54, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Vision"
        '
        'txtMission
        '
        Me.txtMission.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMission.Location = New System.Drawing.Point(101, 49)
        Me.txtMission.MaxLength = 100
        Me.txtMission.Multiline = True
        Me.txtMission.Name = "txtMission"
        Me.txtMission.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMission.Size = New System.Drawing.Size(261, 52)
        Me.txtMission.TabIndex = 1
        '
        'txtVision
        '
        Me.txtVision.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVision.Location = New System.Drawing.Point(101, 110)
        Me.txtVision.MaxLength = 100
        Me.txtVision.Multiline = True
        Me.txtVision.Name = "txtVision"
        Me.txtVision.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtVision.Size = New System.Drawing.Size(261, 42)
        Me.txtVision.TabIndex = 2
        '
        'cmdLookupSchoolCode
        '
        Me.cmdLookupSchoolCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupSchoolCode.BackColor = System.Drawing.Color.SlateGray
        Me.cmdLookupSchoolCode.Location = New System.Drawing.Point(340, 18)
        Me.cmdLookupSchoolCode.Name = "cmdLookupSchoolCode"
        Me.cmdLookupSchoolCode.Size = New System.Drawing.Size(19, 16)
        Me.cmdLookupSchoolCode.TabIndex = 1
        Me.cmdLookupSchoolCode.UseVisualStyleBackColor = False
        '
        'cmdLookupSchoolName
        '
        Me.cmdLookupSchoolName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupSchoolName.BackColor = System.Drawing.Color.SlateGray
        Me.cmdLookupSchoolName.Location = New System.Drawing.Point(339, 42)
        Me.cmdLookupSchoolName.Name = "cmdLookupSchoolName"
        Me.cmdLookupSchoolName.Size = New System.Drawing.Size(22, 23)
        Me.cmdLookupSchoolName.TabIndex = 3
        Me.cmdLookupSchoolName.UseVisualStyleBackColor = False
        '
        'cmdLookupSchoolType
        '
        Me.cmdLookupSchoolType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupSchoolType.BackColor = System.Drawing.Color.SlateGray
        Me.cmdLookupSchoolType.Location = New System.Drawing.Point(339, 70)
        Me.cmdLookupSchoolType.Name = "cmdLookupSchoolType"
        Me.cmdLookupSchoolType.Size = New System.Drawing.Size(22, 25)
        Me.cmdLookupSchoolType.TabIndex = 5
        Me.cmdLookupSchoolType.UseVisualStyleBackColor = False
        '
        'txtContactName
        '
        Me.txtContactName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContactName.Location = New System.Drawing.Point(101, 157)
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(260, 21)
        Me.txtContactName.TabIndex = 8
        '
        'dateDateFounded
        '
        Me.dateDateFounded.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateDateFounded.CustomFormat = "dd/MM/yyyy"
        Me.dateDateFounded.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateDateFounded.Location = New System.Drawing.Point(101, 130)
        Me.dateDateFounded.Name = "dateDateFounded"
        Me.dateDateFounded.Size = New System.Drawing.Size(260, 21)
        Me.dateDateFounded.TabIndex = 7
        '
        'cmbFirstAcaYear
        '
        Me.cmbFirstAcaYear.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFirstAcaYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFirstAcaYear.FormattingEnabled = True
        Me.cmbFirstAcaYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbFirstAcaYear.Location = New System.Drawing.Point(101, 100)
        Me.cmbFirstAcaYear.Name = "cmbFirstAcaYear"
        Me.cmbFirstAcaYear.Size = New System.Drawing.Size(260, 24)
        Me.cmbFirstAcaYear.TabIndex = 6
        '
        'cmbSchoolType
        '
        Me.cmbSchoolType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSchoolType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSchoolType.FormattingEnabled = True
        Me.cmbSchoolType.Items.AddRange(New Object() {"Academic Status", "Blood Group", "Board Type", "Business", "District", "Floor Type", "Guardian", "Marital Status", "Marker Type", "Maternal", "Nationality", "Paternal", "Personality", "Physical Status", "Profession", "Religion", "School Type", "Special Diet", "Subject", "Wall Colour"})
        Me.cmbSchoolType.Location = New System.Drawing.Point(101, 70)
        Me.cmbSchoolType.Name = "cmbSchoolType"
        Me.cmbSchoolType.Size = New System.Drawing.Size(240, 24)
        Me.cmbSchoolType.TabIndex = 4
        '
        'txtSchoolName
        '
        Me.txtSchoolName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSchoolName.Location = New System.Drawing.Point(101, 43)
        Me.txtSchoolName.Name = "txtSchoolName"
        Me.txtSchoolName.Size = New System.Drawing.Size(240, 21)
        Me.txtSchoolName.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Teal
        Me.Label9.Location = New System.Drawing.Point(61, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Type"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Teal
        Me.Label8.Location = New System.Drawing.Point(11, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 16)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Date Founded"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(13, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "First Aca Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(4, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Contact Person"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(55, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'txtSchoolCode
        '
        Me.txtSchoolCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSchoolCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSchoolCode.Location = New System.Drawing.Point(101, 16)
        Me.txtSchoolCode.Name = "txtSchoolCode"
        Me.txtSchoolCode.Size = New System.Drawing.Size(260, 21)
        Me.txtSchoolCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(60, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Code"
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.Location = New System.Drawing.Point(72, 84)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(431, 21)
        Me.txtEmail.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Teal
        Me.Label49.Location = New System.Drawing.Point(30, 86)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(37, 16)
        Me.Label49.TabIndex = 16
        Me.Label49.Text = "Email"
        '
        'txtSchoolNote
        '
        Me.txtSchoolNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSchoolNote.Location = New System.Drawing.Point(72, 136)
        Me.txtSchoolNote.MaxLength = 100
        Me.txtSchoolNote.Multiline = True
        Me.txtSchoolNote.Name = "txtSchoolNote"
        Me.txtSchoolNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSchoolNote.Size = New System.Drawing.Size(431, 21)
        Me.txtSchoolNote.TabIndex = 5
        '
        'txtSchoolFax
        '
        Me.txtSchoolFax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSchoolFax.Location = New System.Drawing.Point(72, 110)
        Me.txtSchoolFax.Name = "txtSchoolFax"
        Me.txtSchoolFax.Size = New System.Drawing.Size(431, 21)
        Me.txtSchoolFax.TabIndex = 4
        '
        'txtTelephone
        '
        Me.txtTelephone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTelephone.Location = New System.Drawing.Point(72, 58)
        Me.txtTelephone.Name = "txtTelephone"
        Me.txtTelephone.Size = New System.Drawing.Size(431, 21)
        Me.txtTelephone.TabIndex = 2
        '
        'txtSchoolPostal
        '
        Me.txtSchoolPostal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSchoolPostal.Location = New System.Drawing.Point(72, 32)
        Me.txtSchoolPostal.Name = "txtSchoolPostal"
        Me.txtSchoolPostal.Size = New System.Drawing.Size(431, 21)
        Me.txtSchoolPostal.TabIndex = 1
        '
        'txtSchoolLocation
        '
        Me.txtSchoolLocation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSchoolLocation.Location = New System.Drawing.Point(72, 6)
        Me.txtSchoolLocation.Name = "txtSchoolLocation"
        Me.txtSchoolLocation.Size = New System.Drawing.Size(431, 21)
        Me.txtSchoolLocation.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Teal
        Me.Label24.Location = New System.Drawing.Point(32, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 16)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Note"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Teal
        Me.Label12.Location = New System.Drawing.Point(41, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 16)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Fax"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(3, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Telephone"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(12, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Location"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(26, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Postal"
        '
        'v11DataSet
        '
        Me.v11DataSet.DataSetName = "NewDataSet"
        '
        'v11Command
        '
        Me.v11Command.Connection = Me.v11Connection
        '
        'v11DataAdapter
        '
        Me.v11DataAdapter.DeleteCommand = Me.v11Command
        Me.v11DataAdapter.InsertCommand = Me.v11Command
        Me.v11DataAdapter.SelectCommand = Me.v11Command
        Me.v11DataAdapter.UpdateCommand = Me.v11Command
        '
        'LovCommand
        '
        Me.LovCommand.Connection = Me.LovConnection
        '
        'LovDataAdapter
        '
        Me.LovDataAdapter.DeleteCommand = Me.LovCommand
        Me.LovDataAdapter.InsertCommand = Me.LovCommand
        Me.LovDataAdapter.SelectCommand = Me.LovCommand
        Me.LovDataAdapter.UpdateCommand = Me.LovCommand
        '
        'LovDataSet
        '
        Me.LovDataSet.DataSetName = "NewDataSet"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabSchool)
        Me.TabControl1.Controls.Add(Me.tabClass)
        Me.TabControl1.Controls.Add(Me.tabTerm)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(957, 468)
        Me.TabControl1.TabIndex = 43
        '
        'tabSchool
        '
        Me.tabSchool.BackColor = System.Drawing.Color.Gainsboro
        Me.tabSchool.Controls.Add(Me.Panel5)
        Me.tabSchool.Controls.Add(Me.Panel4)
        Me.tabSchool.Controls.Add(Me.Panel3)
        Me.tabSchool.Controls.Add(Me.Panel2)
        Me.tabSchool.Controls.Add(Me.Label76)
        Me.tabSchool.Controls.Add(Me.Label75)
        Me.tabSchool.Controls.Add(Me.Label74)
        Me.tabSchool.Controls.Add(Me.Label73)
        Me.tabSchool.Location = New System.Drawing.Point(4, 25)
        Me.tabSchool.Name = "tabSchool"
        Me.tabSchool.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSchool.Size = New System.Drawing.Size(949, 439)
        Me.tabSchool.TabIndex = 0
        Me.tabSchool.Text = "School"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.Panel17)
        Me.Panel5.Controls.Add(Me.cmdSavePicture)
        Me.Panel5.Location = New System.Drawing.Point(421, 31)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(509, 194)
        Me.Panel5.TabIndex = 58
        '
        'cmdSavePicture
        '
        Me.cmdSavePicture.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSavePicture.AutoSize = True
        Me.cmdSavePicture.BackColor = System.Drawing.Color.Silver
        Me.cmdSavePicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSavePicture.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSavePicture.ForeColor = System.Drawing.Color.Teal
        Me.cmdSavePicture.Location = New System.Drawing.Point(18, 155)
        Me.cmdSavePicture.Name = "cmdSavePicture"
        Me.cmdSavePicture.Size = New System.Drawing.Size(75, 25)
        Me.cmdSavePicture.TabIndex = 57
        Me.cmdSavePicture.Text = "Get Photo"
        Me.cmdSavePicture.UseVisualStyleBackColor = False
        '
        'picSchoolCrest
        '
        Me.picSchoolCrest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picSchoolCrest.BackColor = System.Drawing.Color.White
        Me.picSchoolCrest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSchoolCrest.Location = New System.Drawing.Point(13, 11)
        Me.picSchoolCrest.Name = "picSchoolCrest"
        Me.picSchoolCrest.Size = New System.Drawing.Size(125, 130)
        Me.picSchoolCrest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSchoolCrest.TabIndex = 56
        Me.picSchoolCrest.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.txtEmail)
        Me.Panel4.Controls.Add(Me.Label49)
        Me.Panel4.Controls.Add(Me.txtSchoolNote)
        Me.Panel4.Controls.Add(Me.txtSchoolFax)
        Me.Panel4.Controls.Add(Me.txtTelephone)
        Me.Panel4.Controls.Add(Me.txtSchoolPostal)
        Me.Panel4.Controls.Add(Me.txtSchoolLocation)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(420, 246)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(510, 166)
        Me.Panel4.TabIndex = 57
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.txtMotto)
        Me.Panel3.Controls.Add(Me.Label69)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.txtMission)
        Me.Panel3.Controls.Add(Me.txtVision)
        Me.Panel3.Location = New System.Drawing.Point(19, 246)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(381, 166)
        Me.Panel3.TabIndex = 18
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.cmdLookupSchoolCode)
        Me.Panel2.Controls.Add(Me.cmdLookupSchoolName)
        Me.Panel2.Controls.Add(Me.cmdLookupSchoolType)
        Me.Panel2.Controls.Add(Me.txtContactName)
        Me.Panel2.Controls.Add(Me.dateDateFounded)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cmbFirstAcaYear)
        Me.Panel2.Controls.Add(Me.txtSchoolCode)
        Me.Panel2.Controls.Add(Me.cmbSchoolType)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtSchoolName)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Location = New System.Drawing.Point(19, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(380, 194)
        Me.Panel2.TabIndex = 17
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Silver
        Me.Label76.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Maroon
        Me.Label76.Location = New System.Drawing.Point(420, 229)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(68, 17)
        Me.Label76.TabIndex = 16
        Me.Label76.Text = "ADDRESS"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Silver
        Me.Label75.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Maroon
        Me.Label75.Location = New System.Drawing.Point(19, 14)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(113, 17)
        Me.Label75.TabIndex = 15
        Me.Label75.Text = "INFORMATION"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Silver
        Me.Label74.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Maroon
        Me.Label74.Location = New System.Drawing.Point(19, 229)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(87, 17)
        Me.Label74.TabIndex = 14
        Me.Label74.Text = "OBJECTIVES"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Silver
        Me.Label73.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Maroon
        Me.Label73.Location = New System.Drawing.Point(421, 14)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(48, 17)
        Me.Label73.TabIndex = 13
        Me.Label73.Text = "CREST"
        '
        'tabClass
        '
        Me.tabClass.Controls.Add(Me.Panel9)
        Me.tabClass.Controls.Add(Me.Panel8)
        Me.tabClass.Controls.Add(Me.Panel7)
        Me.tabClass.Controls.Add(Me.Panel6)
        Me.tabClass.Controls.Add(Me.Label78)
        Me.tabClass.Controls.Add(Me.Label77)
        Me.tabClass.Controls.Add(Me.Label47)
        Me.tabClass.Controls.Add(Me.Label13)
        Me.tabClass.Location = New System.Drawing.Point(4, 25)
        Me.tabClass.Name = "tabClass"
        Me.tabClass.Padding = New System.Windows.Forms.Padding(3)
        Me.tabClass.Size = New System.Drawing.Size(949, 439)
        Me.tabClass.TabIndex = 1
        Me.tabClass.Text = "Class"
        Me.tabClass.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Controls.Add(Me.cmdLookupFloorType)
        Me.Panel9.Controls.Add(Me.cmdLookupWallColour)
        Me.Panel9.Controls.Add(Me.cmdLookupMarkerType)
        Me.Panel9.Controls.Add(Me.cmdLookupBoardType)
        Me.Panel9.Controls.Add(Me.txtClassNote)
        Me.Panel9.Controls.Add(Me.cmbFloorType)
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Controls.Add(Me.cmbWallColour)
        Me.Panel9.Controls.Add(Me.Label38)
        Me.Panel9.Controls.Add(Me.cmbMarkerType)
        Me.Panel9.Controls.Add(Me.Label39)
        Me.Panel9.Controls.Add(Me.cmbBoardType)
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Location = New System.Drawing.Point(385, 222)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(345, 197)
        Me.Panel9.TabIndex = 62
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Controls.Add(Me.Panel18)
        Me.Panel8.Controls.Add(Me.cmdGetClassPicture)
        Me.Panel8.Location = New System.Drawing.Point(385, 24)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(345, 179)
        Me.Panel8.TabIndex = 61
        '
        'cmdGetClassPicture
        '
        Me.cmdGetClassPicture.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdGetClassPicture.AutoSize = True
        Me.cmdGetClassPicture.BackColor = System.Drawing.Color.Silver
        Me.cmdGetClassPicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGetClassPicture.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetClassPicture.ForeColor = System.Drawing.Color.Teal
        Me.cmdGetClassPicture.Location = New System.Drawing.Point(3, 151)
        Me.cmdGetClassPicture.Name = "cmdGetClassPicture"
        Me.cmdGetClassPicture.Size = New System.Drawing.Size(77, 25)
        Me.cmdGetClassPicture.TabIndex = 58
        Me.cmdGetClassPicture.Text = "Get Photo"
        Me.cmdGetClassPicture.UseVisualStyleBackColor = False
        '
        'picClass
        '
        Me.picClass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picClass.BackColor = System.Drawing.Color.Wheat
        Me.picClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picClass.Location = New System.Drawing.Point(5, 5)
        Me.picClass.Name = "picClass"
        Me.picClass.Size = New System.Drawing.Size(170, 100)
        Me.picClass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picClass.TabIndex = 49
        Me.picClass.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.Label65)
        Me.Panel7.Controls.Add(Me.cmbClass)
        Me.Panel7.Controls.Add(Me.cmdLookupClassName)
        Me.Panel7.Controls.Add(Me.cmdLookupClassCode)
        Me.Panel7.Controls.Add(Me.cmbAcademicYear)
        Me.Panel7.Controls.Add(Me.txtClassName)
        Me.Panel7.Controls.Add(Me.txtClassCode)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.Label32)
        Me.Panel7.Location = New System.Drawing.Point(12, 24)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(367, 395)
        Me.Panel7.TabIndex = 60
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel10.BackColor = System.Drawing.Color.LightGray
        Me.Panel10.Controls.Add(Me.cmdUserLov)
        Me.Panel10.Controls.Add(Me.Label54)
        Me.Panel10.Controls.Add(Me.Label60)
        Me.Panel10.Controls.Add(Me.Label61)
        Me.Panel10.Controls.Add(Me.cmbClassMaster)
        Me.Panel10.Controls.Add(Me.txtClassEmail)
        Me.Panel10.Controls.Add(Me.txtClassTelephone)
        Me.Panel10.Controls.Add(Me.cmbArchive)
        Me.Panel10.Controls.Add(Me.cmbDefaultNoTeachers)
        Me.Panel10.Controls.Add(Me.cmbDefaultSize)
        Me.Panel10.Controls.Add(Me.Label48)
        Me.Panel10.Controls.Add(Me.Label31)
        Me.Panel10.Controls.Add(Me.Label34)
        Me.Panel10.Location = New System.Drawing.Point(7, 157)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(351, 230)
        Me.Panel10.TabIndex = 55
        '
        'cmdUserLov
        '
        Me.cmdUserLov.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUserLov.BackColor = System.Drawing.Color.Silver
        Me.cmdUserLov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUserLov.ForeColor = System.Drawing.Color.Teal
        Me.cmdUserLov.Location = New System.Drawing.Point(311, 186)
        Me.cmdUserLov.Name = "cmdUserLov"
        Me.cmdUserLov.Size = New System.Drawing.Size(27, 22)
        Me.cmdUserLov.TabIndex = 53
        Me.cmdUserLov.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Controls.Add(Me.cmbAirConditioner)
        Me.Panel6.Controls.Add(Me.cmbLights)
        Me.Panel6.Controls.Add(Me.cmbBookShelves)
        Me.Panel6.Controls.Add(Me.cmbFans)
        Me.Panel6.Controls.Add(Me.cmbWallClocks)
        Me.Panel6.Controls.Add(Me.cmbTeacherChairs)
        Me.Panel6.Controls.Add(Me.cmbTeacherTables)
        Me.Panel6.Controls.Add(Me.cmbChairs)
        Me.Panel6.Controls.Add(Me.cmbTables)
        Me.Panel6.Controls.Add(Me.cmbWindows)
        Me.Panel6.Controls.Add(Me.cmbDoors)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.Label41)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Location = New System.Drawing.Point(736, 24)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(201, 395)
        Me.Panel6.TabIndex = 59
        '
        'Label78
        '
        Me.Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Silver
        Me.Label78.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label78.ForeColor = System.Drawing.Color.Maroon
        Me.Label78.Location = New System.Drawing.Point(736, 7)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(136, 17)
        Me.Label78.TabIndex = 47
        Me.Label78.Text = "NUMBER OF ITEMS"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Silver
        Me.Label77.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label77.ForeColor = System.Drawing.Color.Maroon
        Me.Label77.Location = New System.Drawing.Point(385, 7)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(66, 17)
        Me.Label77.TabIndex = 46
        Me.Label77.Text = "PICTURE"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Silver
        Me.Label47.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.Maroon
        Me.Label47.Location = New System.Drawing.Point(12, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(113, 17)
        Me.Label47.TabIndex = 45
        Me.Label47.Text = "INFORMATION"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(385, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 17)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "FEATURES"
        '
        'tabTerm
        '
        Me.tabTerm.Controls.Add(Me.Panel16)
        Me.tabTerm.Controls.Add(Me.Panel15)
        Me.tabTerm.Controls.Add(Me.Label86)
        Me.tabTerm.Controls.Add(Me.Label85)
        Me.tabTerm.Controls.Add(Me.Label84)
        Me.tabTerm.Controls.Add(Me.Panel14)
        Me.tabTerm.Controls.Add(Me.Label82)
        Me.tabTerm.Controls.Add(Me.Panel13)
        Me.tabTerm.Controls.Add(Me.Panel12)
        Me.tabTerm.Controls.Add(Me.Label81)
        Me.tabTerm.Location = New System.Drawing.Point(4, 25)
        Me.tabTerm.Name = "tabTerm"
        Me.tabTerm.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTerm.Size = New System.Drawing.Size(949, 439)
        Me.tabTerm.TabIndex = 2
        Me.tabTerm.Text = "Term"
        Me.tabTerm.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel16.BackColor = System.Drawing.Color.Silver
        Me.Panel16.Controls.Add(Me.Panel11)
        Me.Panel16.Controls.Add(Me.cmdSelectTermDates)
        Me.Panel16.Location = New System.Drawing.Point(357, 174)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(270, 260)
        Me.Panel16.TabIndex = 55
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BackColor = System.Drawing.Color.LightGray
        Me.Panel11.Controls.Add(Me.cmdLpTermDays)
        Me.Panel11.Controls.Add(Me.cmbNoWeeks)
        Me.Panel11.Controls.Add(Me.Label89)
        Me.Panel11.Controls.Add(Me.cmbHolidays)
        Me.Panel11.Controls.Add(Me.Label87)
        Me.Panel11.Controls.Add(Me.dateNextTerm)
        Me.Panel11.Controls.Add(Me.Label66)
        Me.Panel11.Controls.Add(Me.cmbMidTermDays)
        Me.Panel11.Controls.Add(Me.cmbTermDays)
        Me.Panel11.Controls.Add(Me.dateMidTermStart)
        Me.Panel11.Controls.Add(Me.dateTermEnd)
        Me.Panel11.Controls.Add(Me.dateTermStart)
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Controls.Add(Me.Label22)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Location = New System.Drawing.Point(5, 43)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(260, 213)
        Me.Panel11.TabIndex = 30
        '
        'cmdLpTermDays
        '
        Me.cmdLpTermDays.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLpTermDays.BackColor = System.Drawing.Color.Silver
        Me.cmdLpTermDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLpTermDays.Location = New System.Drawing.Point(224, 57)
        Me.cmdLpTermDays.Name = "cmdLpTermDays"
        Me.cmdLpTermDays.Size = New System.Drawing.Size(23, 21)
        Me.cmdLpTermDays.TabIndex = 29
        Me.cmdLpTermDays.UseVisualStyleBackColor = False
        '
        'cmbNoWeeks
        '
        Me.cmbNoWeeks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNoWeeks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNoWeeks.FormattingEnabled = True
        Me.cmbNoWeeks.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.cmbNoWeeks.Location = New System.Drawing.Point(140, 156)
        Me.cmbNoWeeks.Name = "cmbNoWeeks"
        Me.cmbNoWeeks.Size = New System.Drawing.Size(107, 24)
        Me.cmbNoWeeks.TabIndex = 27
        '
        'Label89
        '
        Me.Label89.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label89.Location = New System.Drawing.Point(19, 160)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(106, 16)
        Me.Label89.TabIndex = 28
        Me.Label89.Text = "Number of Weeks"
        '
        'cmbHolidays
        '
        Me.cmbHolidays.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbHolidays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHolidays.FormattingEnabled = True
        Me.cmbHolidays.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5"})
        Me.cmbHolidays.Location = New System.Drawing.Point(140, 130)
        Me.cmbHolidays.Name = "cmbHolidays"
        Me.cmbHolidays.Size = New System.Drawing.Size(107, 24)
        Me.cmbHolidays.TabIndex = 25
        '
        'Label87
        '
        Me.Label87.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label87.Location = New System.Drawing.Point(71, 134)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(54, 16)
        Me.Label87.TabIndex = 26
        Me.Label87.Text = "Holidays"
        '
        'cmdSelectTermDates
        '
        Me.cmdSelectTermDates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSelectTermDates.BackColor = System.Drawing.Color.Silver
        Me.cmdSelectTermDates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSelectTermDates.ForeColor = System.Drawing.Color.Teal
        Me.cmdSelectTermDates.Location = New System.Drawing.Point(3, 3)
        Me.cmdSelectTermDates.Name = "cmdSelectTermDates"
        Me.cmdSelectTermDates.Size = New System.Drawing.Size(264, 34)
        Me.cmdSelectTermDates.TabIndex = 29
        Me.cmdSelectTermDates.Text = "&Choose Term Dates"
        Me.cmdSelectTermDates.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel15.BackColor = System.Drawing.Color.Silver
        Me.Panel15.Controls.Add(Me.cmdManageThisTermFees)
        Me.Panel15.Controls.Add(Me.cmbDemotionClass)
        Me.Panel15.Controls.Add(Me.Label68)
        Me.Panel15.Controls.Add(Me.cmbPromotionClass)
        Me.Panel15.Controls.Add(Me.Label67)
        Me.Panel15.Controls.Add(Me.cmbTermArchive)
        Me.Panel15.Controls.Add(Me.txtTermNote)
        Me.Panel15.Controls.Add(Me.Label25)
        Me.Panel15.Controls.Add(Me.Label17)
        Me.Panel15.Location = New System.Drawing.Point(9, 174)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(342, 260)
        Me.Panel15.TabIndex = 54
        '
        'cmdManageThisTermFees
        '
        Me.cmdManageThisTermFees.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdManageThisTermFees.BackColor = System.Drawing.Color.Silver
        Me.cmdManageThisTermFees.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdManageThisTermFees.ForeColor = System.Drawing.Color.Teal
        Me.cmdManageThisTermFees.Location = New System.Drawing.Point(223, 223)
        Me.cmdManageThisTermFees.Name = "cmdManageThisTermFees"
        Me.cmdManageThisTermFees.Size = New System.Drawing.Size(102, 25)
        Me.cmdManageThisTermFees.TabIndex = 28
        Me.cmdManageThisTermFees.Text = "&Manage Fees"
        Me.cmdManageThisTermFees.UseVisualStyleBackColor = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Silver
        Me.Label86.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label86.ForeColor = System.Drawing.Color.Maroon
        Me.Label86.Location = New System.Drawing.Point(9, 157)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(58, 17)
        Me.Label86.TabIndex = 53
        Me.Label86.Text = "STATUS"
        '
        'Label85
        '
        Me.Label85.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Silver
        Me.Label85.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label85.ForeColor = System.Drawing.Color.Maroon
        Me.Label85.Location = New System.Drawing.Point(357, 157)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(154, 17)
        Me.Label85.TabIndex = 52
        Me.Label85.Text = "DATES TO REMEMBER"
        '
        'Label84
        '
        Me.Label84.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Silver
        Me.Label84.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label84.ForeColor = System.Drawing.Color.Maroon
        Me.Label84.Location = New System.Drawing.Point(633, 85)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(120, 17)
        Me.Label84.TabIndex = 51
        Me.Label84.Text = "SELECT SUBJECTS"
        '
        'Panel14
        '
        Me.Panel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel14.BackColor = System.Drawing.Color.Silver
        Me.Panel14.Controls.Add(Me.cmdLookupS1)
        Me.Panel14.Controls.Add(Me.cmdLookupS12)
        Me.Panel14.Controls.Add(Me.cmdLookupS11)
        Me.Panel14.Controls.Add(Me.cmdLookupS10)
        Me.Panel14.Controls.Add(Me.cmdLookupS9)
        Me.Panel14.Controls.Add(Me.cmdLookupS8)
        Me.Panel14.Controls.Add(Me.cmdLookupS7)
        Me.Panel14.Controls.Add(Me.cmdLookupS6)
        Me.Panel14.Controls.Add(Me.cmdLookupS5)
        Me.Panel14.Controls.Add(Me.txtS1)
        Me.Panel14.Controls.Add(Me.cmdLookupS4)
        Me.Panel14.Controls.Add(Me.cmbS1)
        Me.Panel14.Controls.Add(Me.cmdLookupS3)
        Me.Panel14.Controls.Add(Me.cmbS2)
        Me.Panel14.Controls.Add(Me.cmdLookupS2)
        Me.Panel14.Controls.Add(Me.cmbS3)
        Me.Panel14.Controls.Add(Me.txtS12)
        Me.Panel14.Controls.Add(Me.cmbS4)
        Me.Panel14.Controls.Add(Me.txtS11)
        Me.Panel14.Controls.Add(Me.cmbS5)
        Me.Panel14.Controls.Add(Me.txtS10)
        Me.Panel14.Controls.Add(Me.cmbS6)
        Me.Panel14.Controls.Add(Me.txtS9)
        Me.Panel14.Controls.Add(Me.cmbS7)
        Me.Panel14.Controls.Add(Me.txtS8)
        Me.Panel14.Controls.Add(Me.cmbS8)
        Me.Panel14.Controls.Add(Me.txtS7)
        Me.Panel14.Controls.Add(Me.cmbS9)
        Me.Panel14.Controls.Add(Me.txtS6)
        Me.Panel14.Controls.Add(Me.cmbS10)
        Me.Panel14.Controls.Add(Me.txtS5)
        Me.Panel14.Controls.Add(Me.cmbS11)
        Me.Panel14.Controls.Add(Me.txtS4)
        Me.Panel14.Controls.Add(Me.cmbS12)
        Me.Panel14.Controls.Add(Me.txtS3)
        Me.Panel14.Controls.Add(Me.Label53)
        Me.Panel14.Controls.Add(Me.txtS2)
        Me.Panel14.Controls.Add(Me.Label52)
        Me.Panel14.Controls.Add(Me.Label51)
        Me.Panel14.Controls.Add(Me.Label50)
        Me.Panel14.Controls.Add(Me.Label63)
        Me.Panel14.Controls.Add(Me.Label18)
        Me.Panel14.Controls.Add(Me.Label64)
        Me.Panel14.Controls.Add(Me.Label59)
        Me.Panel14.Controls.Add(Me.Label55)
        Me.Panel14.Controls.Add(Me.Label58)
        Me.Panel14.Controls.Add(Me.Label56)
        Me.Panel14.Controls.Add(Me.Label57)
        Me.Panel14.Location = New System.Drawing.Point(633, 102)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(306, 332)
        Me.Panel14.TabIndex = 50
        '
        'Label82
        '
        Me.Label82.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Silver
        Me.Label82.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label82.ForeColor = System.Drawing.Color.Maroon
        Me.Label82.Location = New System.Drawing.Point(633, 9)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(158, 17)
        Me.Label82.TabIndex = 49
        Me.Label82.Text = "NUMBER OF SUBJECTS"
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Controls.Add(Me.Label83)
        Me.Panel13.Controls.Add(Me.cmbNoSubjects)
        Me.Panel13.Location = New System.Drawing.Point(633, 26)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(305, 57)
        Me.Panel13.TabIndex = 48
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Silver
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Teal
        Me.Label83.Location = New System.Drawing.Point(87, 24)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(51, 13)
        Me.Label83.TabIndex = 50
        Me.Label83.Text = "Number"
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Controls.Add(Me.Panel19)
        Me.Panel12.Controls.Add(Me.txtClassTermName)
        Me.Panel12.Controls.Add(Me.Label62)
        Me.Panel12.Controls.Add(Me.cmbTerm)
        Me.Panel12.Controls.Add(Me.cmdLookupTermName)
        Me.Panel12.Controls.Add(Me.cmdLookupClassCodeT)
        Me.Panel12.Controls.Add(Me.cmdLookupTermCode)
        Me.Panel12.Controls.Add(Me.cmbClassCode)
        Me.Panel12.Controls.Add(Me.txtTermCode)
        Me.Panel12.Controls.Add(Me.txtTermName)
        Me.Panel12.Controls.Add(Me.Label23)
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label19)
        Me.Panel12.Location = New System.Drawing.Point(9, 26)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(618, 128)
        Me.Panel12.TabIndex = 47
        '
        'txtClassTermName
        '
        Me.txtClassTermName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtClassTermName.Location = New System.Drawing.Point(155, 89)
        Me.txtClassTermName.Name = "txtClassTermName"
        Me.txtClassTermName.ReadOnly = True
        Me.txtClassTermName.Size = New System.Drawing.Size(170, 21)
        Me.txtClassTermName.TabIndex = 51
        '
        'picClassTerm
        '
        Me.picClassTerm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picClassTerm.BackColor = System.Drawing.Color.Wheat
        Me.picClassTerm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picClassTerm.Location = New System.Drawing.Point(5, 5)
        Me.picClassTerm.Name = "picClassTerm"
        Me.picClassTerm.Size = New System.Drawing.Size(187, 100)
        Me.picClassTerm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picClassTerm.TabIndex = 50
        Me.picClassTerm.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Silver
        Me.Label81.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label81.ForeColor = System.Drawing.Color.Maroon
        Me.Label81.Location = New System.Drawing.Point(9, 9)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(113, 17)
        Me.Label81.TabIndex = 46
        Me.Label81.Text = "INFORMATION"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.cmdBack)
        Me.Panel1.Controls.Add(Me.cmdNext)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.timeCreated)
        Me.Panel1.Controls.Add(Me.txtUserID)
        Me.Panel1.Controls.Add(Me.dateCreated)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Location = New System.Drawing.Point(12, 474)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(957, 42)
        Me.Panel1.TabIndex = 44
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdBack.BackColor = System.Drawing.Color.Silver
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.Teal
        Me.cmdBack.Location = New System.Drawing.Point(16, 9)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(57, 25)
        Me.cmdBack.TabIndex = 46
        Me.cmdBack.Text = "&Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.BackColor = System.Drawing.Color.Silver
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.Color.Teal
        Me.cmdNext.Location = New System.Drawing.Point(75, 9)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(57, 25)
        Me.cmdNext.TabIndex = 45
        Me.cmdNext.Text = "Ne&xt"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BackColor = System.Drawing.Color.Teal
        Me.Panel17.Controls.Add(Me.picSchoolCrest)
        Me.Panel17.Location = New System.Drawing.Point(325, 21)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(152, 153)
        Me.Panel17.TabIndex = 58
        '
        'Panel18
        '
        Me.Panel18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel18.BackColor = System.Drawing.Color.Teal
        Me.Panel18.Controls.Add(Me.picClass)
        Me.Panel18.Location = New System.Drawing.Point(147, 18)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(180, 110)
        Me.Panel18.TabIndex = 59
        '
        'Panel19
        '
        Me.Panel19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel19.BackColor = System.Drawing.Color.Teal
        Me.Panel19.Controls.Add(Me.picClassTerm)
        Me.Panel19.Location = New System.Drawing.Point(412, 10)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(197, 109)
        Me.Panel19.TabIndex = 52
        '
        'frmAdministration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(980, 547)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdCreate)
        Me.Controls.Add(Me.cmdFind)
        Me.Controls.Add(Me.cmdUpdate)
        Me.ForeColor = System.Drawing.Color.Teal
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdministration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administration [ School ]"
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabSchool.ResumeLayout(False)
        Me.tabSchool.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.picSchoolCrest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tabClass.ResumeLayout(False)
        Me.tabClass.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.picClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.tabTerm.ResumeLayout(False)
        Me.tabTerm.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.picClassTerm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
