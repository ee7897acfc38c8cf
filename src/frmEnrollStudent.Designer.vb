Partial Class frmEnrollStudent
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnrollStudent))
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.chkManageEnrollment = New System.Windows.Forms.CheckBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.rdAllStudents = New System.Windows.Forms.RadioButton
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.rdRegistered = New System.Windows.Forms.RadioButton
        Me.dateCreated = New System.Windows.Forms.DateTimePicker
        Me.rdLeftSchool = New System.Windows.Forms.RadioButton
        Me.Label70 = New System.Windows.Forms.Label
        Me.timeCreated = New System.Windows.Forms.DateTimePicker
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.cmdLookup = New System.Windows.Forms.Button
        Me.cmdSearchStudent = New System.Windows.Forms.Button
        Me.cmdEStudents = New System.Windows.Forms.Button
        Me.cmdStudentTitle = New System.Windows.Forms.Button
        Me.listboxName = New System.Windows.Forms.ListBox
        Me.listboxID = New System.Windows.Forms.ListBox
        Me.listboxES_Name = New System.Windows.Forms.ListBox
        Me.listboxES_ID = New System.Windows.Forms.ListBox
        Me.cmdStudentCordinator = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabStudentInfo = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.picStudent = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.dateExit = New System.Windows.Forms.DateTimePicker
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbNationality = New System.Windows.Forms.ComboBox
        Me.txtFullName = New System.Windows.Forms.TextBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblReg = New System.Windows.Forms.Label
        Me.cmbQuitSchool = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.cmbAdmissionTerm = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cmbAdmissionYear = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.dateAdmisstionDate = New System.Windows.Forms.DateTimePicker
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.dateDOB = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tabFather = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPostalF = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtResidentialF = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtEmailF = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtContactF = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtPlaceWorkF = New System.Windows.Forms.TextBox
        Me.cmbProfessionF = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtNameF = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tabMother = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPostalM = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtResidentialM = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txtEmailM = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtContactM = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.txtPlaceWorkM = New System.Windows.Forms.TextBox
        Me.cmbProfessionM = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.txtNameM = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.tabGuardian = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtPostalG = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtResidentialG = New System.Windows.Forms.TextBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.txtEmailG = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtContactG = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.txtPlaceWorkG = New System.Windows.Forms.TextBox
        Me.cmbProfessionG = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.txtNameG = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11DataSet = New System.Data.DataSet
        Me.cmbTermCode = New System.Windows.Forms.ComboBox
        Me.cmdLookupTerm = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.dateStartTerm = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.cmdLookupTermCodeImport = New System.Windows.Forms.Button
        Me.cmbTermCodeImport = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LovConnection = New System.Data.OleDb.OleDbConnection
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.LovCommand = New System.Data.OleDb.OleDbCommand
        Me.LovDataSet = New System.Data.DataSet
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ToolTipEnrol = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.myProgressBar = New System.Windows.Forms.ProgressBar
        Me.Label40 = New System.Windows.Forms.Label
        Me.Panel14.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabStudentInfo.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFather.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabMother.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.tabGuardian.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel14
        '
        Me.Panel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel14.BackColor = System.Drawing.Color.Lavender
        Me.Panel14.Controls.Add(Me.chkManageEnrollment)
        Me.Panel14.Controls.Add(Me.cmdAdd)
        Me.Panel14.Controls.Add(Me.rdAllStudents)
        Me.Panel14.Controls.Add(Me.cmdRemove)
        Me.Panel14.Controls.Add(Me.Label71)
        Me.Panel14.Controls.Add(Me.rdRegistered)
        Me.Panel14.Controls.Add(Me.dateCreated)
        Me.Panel14.Controls.Add(Me.rdLeftSchool)
        Me.Panel14.Controls.Add(Me.Label70)
        Me.Panel14.Controls.Add(Me.timeCreated)
        Me.Panel14.Controls.Add(Me.txtUserID)
        Me.Panel14.Location = New System.Drawing.Point(5, 479)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(976, 30)
        Me.Panel14.TabIndex = 10
        '
        'chkManageEnrollment
        '
        Me.chkManageEnrollment.AutoSize = True
        Me.chkManageEnrollment.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkManageEnrollment.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.chkManageEnrollment.ForeColor = System.Drawing.Color.Teal
        Me.chkManageEnrollment.Location = New System.Drawing.Point(400, 8)
        Me.chkManageEnrollment.Name = "chkManageEnrollment"
        Me.chkManageEnrollment.Size = New System.Drawing.Size(120, 15)
        Me.chkManageEnrollment.TabIndex = 52
        Me.chkManageEnrollment.Text = "Manage Enrollment"
        Me.ToolTipEnrol.SetToolTip(Me.chkManageEnrollment, "Select to either Enroll or Disenroll Selected Students")
        Me.chkManageEnrollment.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.Color.Transparent
        Me.cmdAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdd.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.ForeColor = System.Drawing.Color.Teal
        Me.cmdAdd.Location = New System.Drawing.Point(264, 3)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(62, 24)
        Me.cmdAdd.TabIndex = 4
        Me.cmdAdd.Text = "&Add |>"
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'rdAllStudents
        '
        Me.rdAllStudents.AutoSize = True
        Me.rdAllStudents.BackColor = System.Drawing.Color.Lavender
        Me.rdAllStudents.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.rdAllStudents.ForeColor = System.Drawing.Color.Maroon
        Me.rdAllStudents.Location = New System.Drawing.Point(3, 8)
        Me.rdAllStudents.Name = "rdAllStudents"
        Me.rdAllStudents.Size = New System.Drawing.Size(83, 15)
        Me.rdAllStudents.TabIndex = 15
        Me.rdAllStudents.Text = "All Students"
        Me.rdAllStudents.UseVisualStyleBackColor = False
        '
        'cmdRemove
        '
        Me.cmdRemove.BackColor = System.Drawing.Color.Transparent
        Me.cmdRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRemove.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemove.ForeColor = System.Drawing.Color.Teal
        Me.cmdRemove.Location = New System.Drawing.Point(327, 3)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(65, 24)
        Me.cmdRemove.TabIndex = 5
        Me.cmdRemove.Text = "<| &Remove"
        Me.cmdRemove.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Teal
        Me.Label71.Location = New System.Drawing.Point(752, 8)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(68, 14)
        Me.Label71.TabIndex = 51
        Me.Label71.Text = "Created Date"
        '
        'rdRegistered
        '
        Me.rdRegistered.AutoSize = True
        Me.rdRegistered.BackColor = System.Drawing.Color.Lavender
        Me.rdRegistered.Checked = True
        Me.rdRegistered.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.rdRegistered.ForeColor = System.Drawing.Color.Maroon
        Me.rdRegistered.Location = New System.Drawing.Point(86, 8)
        Me.rdRegistered.Name = "rdRegistered"
        Me.rdRegistered.Size = New System.Drawing.Size(77, 15)
        Me.rdRegistered.TabIndex = 16
        Me.rdRegistered.TabStop = True
        Me.rdRegistered.Text = "Registered"
        Me.rdRegistered.UseVisualStyleBackColor = False
        '
        'dateCreated
        '
        Me.dateCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateCreated.CustomFormat = "dd/MM/yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(820, 5)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(83, 21)
        Me.dateCreated.TabIndex = 48
        '
        'rdLeftSchool
        '
        Me.rdLeftSchool.AutoSize = True
        Me.rdLeftSchool.BackColor = System.Drawing.Color.Lavender
        Me.rdLeftSchool.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.rdLeftSchool.ForeColor = System.Drawing.Color.Maroon
        Me.rdLeftSchool.Location = New System.Drawing.Point(163, 8)
        Me.rdLeftSchool.Name = "rdLeftSchool"
        Me.rdLeftSchool.Size = New System.Drawing.Size(96, 15)
        Me.rdLeftSchool.TabIndex = 14
        Me.rdLeftSchool.Text = "Left the school"
        Me.rdLeftSchool.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Teal
        Me.Label70.Location = New System.Drawing.Point(649, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(28, 14)
        Me.Label70.TabIndex = 50
        Me.Label70.Text = "User"
        '
        'timeCreated
        '
        Me.timeCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timeCreated.CustomFormat = "H:mm:ss"
        Me.timeCreated.Enabled = False
        Me.timeCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.timeCreated.Location = New System.Drawing.Point(903, 5)
        Me.timeCreated.Name = "timeCreated"
        Me.timeCreated.Size = New System.Drawing.Size(67, 21)
        Me.timeCreated.TabIndex = 49
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.Location = New System.Drawing.Point(677, 5)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(75, 21)
        Me.txtUserID.TabIndex = 47
        '
        'cmdLookup
        '
        Me.cmdLookup.BackColor = System.Drawing.Color.LightGray
        Me.cmdLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookup.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookup.Location = New System.Drawing.Point(484, 8)
        Me.cmdLookup.Name = "cmdLookup"
        Me.cmdLookup.Size = New System.Drawing.Size(33, 19)
        Me.cmdLookup.TabIndex = 9
        Me.ToolTipEnrol.SetToolTip(Me.cmdLookup, "Look for student")
        Me.cmdLookup.UseVisualStyleBackColor = False
        '
        'cmdSearchStudent
        '
        Me.cmdSearchStudent.BackColor = System.Drawing.Color.LightGray
        Me.cmdSearchStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSearchStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdSearchStudent.Location = New System.Drawing.Point(225, 8)
        Me.cmdSearchStudent.Name = "cmdSearchStudent"
        Me.cmdSearchStudent.Size = New System.Drawing.Size(33, 19)
        Me.cmdSearchStudent.TabIndex = 8
        Me.ToolTipEnrol.SetToolTip(Me.cmdSearchStudent, "Look for student")
        Me.cmdSearchStudent.UseVisualStyleBackColor = False
        '
        'cmdEStudents
        '
        Me.cmdEStudents.BackColor = System.Drawing.Color.Silver
        Me.cmdEStudents.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEStudents.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEStudents.ForeColor = System.Drawing.Color.Maroon
        Me.cmdEStudents.Location = New System.Drawing.Point(263, 6)
        Me.cmdEStudents.Name = "cmdEStudents"
        Me.cmdEStudents.Size = New System.Drawing.Size(256, 23)
        Me.cmdEStudents.TabIndex = 7
        Me.cmdEStudents.Text = "Students Enrolled or to be Enrolled"
        Me.cmdEStudents.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEStudents.UseVisualStyleBackColor = False
        '
        'cmdStudentTitle
        '
        Me.cmdStudentTitle.BackColor = System.Drawing.Color.Silver
        Me.cmdStudentTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudentTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStudentTitle.ForeColor = System.Drawing.Color.Maroon
        Me.cmdStudentTitle.Location = New System.Drawing.Point(5, 6)
        Me.cmdStudentTitle.Name = "cmdStudentTitle"
        Me.cmdStudentTitle.Size = New System.Drawing.Size(255, 23)
        Me.cmdStudentTitle.TabIndex = 6
        Me.cmdStudentTitle.Text = "Students"
        Me.cmdStudentTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStudentTitle.UseVisualStyleBackColor = False
        '
        'listboxName
        '
        Me.listboxName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listboxName.BackColor = System.Drawing.Color.Gainsboro
        Me.listboxName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxName.ForeColor = System.Drawing.Color.Maroon
        Me.listboxName.FormattingEnabled = True
        Me.listboxName.Location = New System.Drawing.Point(103, 29)
        Me.listboxName.Name = "listboxName"
        Me.listboxName.Size = New System.Drawing.Size(157, 368)
        Me.listboxName.TabIndex = 3
        '
        'listboxID
        '
        Me.listboxID.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listboxID.BackColor = System.Drawing.Color.Gainsboro
        Me.listboxID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxID.ForeColor = System.Drawing.Color.Maroon
        Me.listboxID.FormattingEnabled = True
        Me.listboxID.Location = New System.Drawing.Point(5, 29)
        Me.listboxID.Name = "listboxID"
        Me.listboxID.Size = New System.Drawing.Size(98, 368)
        Me.listboxID.TabIndex = 2
        '
        'listboxES_Name
        '
        Me.listboxES_Name.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listboxES_Name.BackColor = System.Drawing.Color.LightGray
        Me.listboxES_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxES_Name.ForeColor = System.Drawing.Color.DarkRed
        Me.listboxES_Name.FormattingEnabled = True
        Me.listboxES_Name.Location = New System.Drawing.Point(361, 29)
        Me.listboxES_Name.Name = "listboxES_Name"
        Me.listboxES_Name.Size = New System.Drawing.Size(158, 368)
        Me.listboxES_Name.TabIndex = 1
        '
        'listboxES_ID
        '
        Me.listboxES_ID.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listboxES_ID.BackColor = System.Drawing.Color.LightGray
        Me.listboxES_ID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxES_ID.ForeColor = System.Drawing.Color.DarkRed
        Me.listboxES_ID.FormattingEnabled = True
        Me.listboxES_ID.Location = New System.Drawing.Point(263, 29)
        Me.listboxES_ID.Name = "listboxES_ID"
        Me.listboxES_ID.Size = New System.Drawing.Size(98, 368)
        Me.listboxES_ID.TabIndex = 0
        '
        'cmdStudentCordinator
        '
        Me.cmdStudentCordinator.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdStudentCordinator.BackColor = System.Drawing.Color.Silver
        Me.cmdStudentCordinator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudentCordinator.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStudentCordinator.ForeColor = System.Drawing.Color.Maroon
        Me.cmdStudentCordinator.Location = New System.Drawing.Point(7, 6)
        Me.cmdStudentCordinator.Name = "cmdStudentCordinator"
        Me.cmdStudentCordinator.Size = New System.Drawing.Size(435, 23)
        Me.cmdStudentCordinator.TabIndex = 9
        Me.cmdStudentCordinator.Text = "Student Details [Letter to Coordinator]"
        Me.cmdStudentCordinator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStudentCordinator.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Silver
        Me.GroupBox5.Controls.Add(Me.TabControl1)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(435, 372)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabStudentInfo)
        Me.TabControl1.Controls.Add(Me.tabFather)
        Me.TabControl1.Controls.Add(Me.tabMother)
        Me.TabControl1.Controls.Add(Me.tabGuardian)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(6, 11)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(422, 353)
        Me.TabControl1.TabIndex = 11
        '
        'tabStudentInfo
        '
        Me.tabStudentInfo.Controls.Add(Me.GroupBox7)
        Me.tabStudentInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabStudentInfo.Name = "tabStudentInfo"
        Me.tabStudentInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStudentInfo.Size = New System.Drawing.Size(414, 327)
        Me.tabStudentInfo.TabIndex = 4
        Me.tabStudentInfo.Text = "Student Info"
        Me.tabStudentInfo.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Panel1)
        Me.GroupBox7.Location = New System.Drawing.Point(5, -3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(405, 330)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.picStudent)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.dateExit)
        Me.Panel1.Controls.Add(Me.txtAge)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.cmbNationality)
        Me.Panel1.Controls.Add(Me.txtFullName)
        Me.Panel1.Controls.Add(Me.lblStatus)
        Me.Panel1.Controls.Add(Me.lblReg)
        Me.Panel1.Controls.Add(Me.cmbQuitSchool)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.cmbAdmissionTerm)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.cmbAdmissionYear)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.dateAdmisstionDate)
        Me.Panel1.Controls.Add(Me.cmbGender)
        Me.Panel1.Controls.Add(Me.dateDOB)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(6, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(393, 311)
        Me.Panel1.TabIndex = 48
        '
        'picStudent
        '
        Me.picStudent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStudent.Location = New System.Drawing.Point(299, 17)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(76, 85)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 0
        Me.picStudent.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Teal
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(294, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(86, 96)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        'dateExit
        '
        Me.dateExit.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateExit.CustomFormat = "dd/MM/yyyy"
        Me.dateExit.Enabled = False
        Me.dateExit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateExit.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateExit.Location = New System.Drawing.Point(81, 194)
        Me.dateExit.Name = "dateExit"
        Me.dateExit.Size = New System.Drawing.Size(96, 21)
        Me.dateExit.TabIndex = 45
        '
        'txtAge
        '
        Me.txtAge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAge.BackColor = System.Drawing.Color.LightGray
        Me.txtAge.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAge.ForeColor = System.Drawing.Color.Maroon
        Me.txtAge.Location = New System.Drawing.Point(294, 110)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.Size = New System.Drawing.Size(86, 21)
        Me.txtAge.TabIndex = 50
        Me.txtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.Location = New System.Drawing.Point(9, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Nationality"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(14, 287)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Full Name"
        '
        'cmbNationality
        '
        Me.cmbNationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNationality.Enabled = False
        Me.cmbNationality.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNationality.ForeColor = System.Drawing.Color.Teal
        Me.cmbNationality.FormattingEnabled = True
        Me.cmbNationality.Location = New System.Drawing.Point(81, 142)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Size = New System.Drawing.Size(130, 21)
        Me.cmbNationality.TabIndex = 42
        '
        'txtFullName
        '
        Me.txtFullName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFullName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFullName.ForeColor = System.Drawing.Color.Teal
        Me.txtFullName.Location = New System.Drawing.Point(11, 283)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.ReadOnly = True
        Me.txtFullName.Size = New System.Drawing.Size(371, 21)
        Me.txtFullName.TabIndex = 30
        Me.txtFullName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblStatus.Location = New System.Drawing.Point(19, 198)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(58, 13)
        Me.lblStatus.TabIndex = 47
        Me.lblStatus.Text = "Exit Date"
        '
        'lblReg
        '
        Me.lblReg.AutoSize = True
        Me.lblReg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReg.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblReg.Location = New System.Drawing.Point(33, 172)
        Me.lblReg.Name = "lblReg"
        Me.lblReg.Size = New System.Drawing.Size(44, 13)
        Me.lblReg.TabIndex = 46
        Me.lblReg.Text = "Status"
        '
        'cmbQuitSchool
        '
        Me.cmbQuitSchool.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbQuitSchool.Enabled = False
        Me.cmbQuitSchool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbQuitSchool.ForeColor = System.Drawing.Color.Teal
        Me.cmbQuitSchool.FormattingEnabled = True
        Me.cmbQuitSchool.Items.AddRange(New Object() {"", "Quit School", "Registered"})
        Me.cmbQuitSchool.Location = New System.Drawing.Point(81, 168)
        Me.cmbQuitSchool.Name = "cmbQuitSchool"
        Me.cmbQuitSchool.Size = New System.Drawing.Size(130, 21)
        Me.cmbQuitSchool.TabIndex = 44
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label33.Location = New System.Drawing.Point(15, 120)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 13)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "Reg. Date"
        '
        'cmbAdmissionTerm
        '
        Me.cmbAdmissionTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAdmissionTerm.Enabled = False
        Me.cmbAdmissionTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAdmissionTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmbAdmissionTerm.FormattingEnabled = True
        Me.cmbAdmissionTerm.Items.AddRange(New Object() {"", "1", "2", "3"})
        Me.cmbAdmissionTerm.Location = New System.Drawing.Point(81, 90)
        Me.cmbAdmissionTerm.Name = "cmbAdmissionTerm"
        Me.cmbAdmissionTerm.Size = New System.Drawing.Size(96, 21)
        Me.cmbAdmissionTerm.TabIndex = 37
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label28.Location = New System.Drawing.Point(12, 94)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 13)
        Me.Label28.TabIndex = 40
        Me.Label28.Text = "Reg. Term"
        '
        'cmbAdmissionYear
        '
        Me.cmbAdmissionYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAdmissionYear.Enabled = False
        Me.cmbAdmissionYear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAdmissionYear.ForeColor = System.Drawing.Color.Teal
        Me.cmbAdmissionYear.FormattingEnabled = True
        Me.cmbAdmissionYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAdmissionYear.Location = New System.Drawing.Point(81, 64)
        Me.cmbAdmissionYear.Name = "cmbAdmissionYear"
        Me.cmbAdmissionYear.Size = New System.Drawing.Size(96, 21)
        Me.cmbAdmissionYear.TabIndex = 36
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label14.Location = New System.Drawing.Point(16, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Reg. Year"
        '
        'dateAdmisstionDate
        '
        Me.dateAdmisstionDate.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateAdmisstionDate.CustomFormat = "dd/MM/yyyy"
        Me.dateAdmisstionDate.Enabled = False
        Me.dateAdmisstionDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateAdmisstionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateAdmisstionDate.Location = New System.Drawing.Point(81, 116)
        Me.dateAdmisstionDate.Name = "dateAdmisstionDate"
        Me.dateAdmisstionDate.Size = New System.Drawing.Size(96, 21)
        Me.dateAdmisstionDate.TabIndex = 38
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.Enabled = False
        Me.cmbGender.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGender.ForeColor = System.Drawing.Color.Teal
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"", "Male", "Female", "Unspecified"})
        Me.cmbGender.Location = New System.Drawing.Point(81, 12)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(96, 21)
        Me.cmbGender.TabIndex = 33
        '
        'dateDOB
        '
        Me.dateDOB.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateDOB.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CustomFormat = "dd/MM/yyyy"
        Me.dateDOB.Enabled = False
        Me.dateDOB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateDOB.Location = New System.Drawing.Point(81, 38)
        Me.dateDOB.Name = "dateDOB"
        Me.dateDOB.Size = New System.Drawing.Size(96, 21)
        Me.dateDOB.TabIndex = 34
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label7.Location = New System.Drawing.Point(29, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Gender"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Location = New System.Drawing.Point(47, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "DOB"
        '
        'tabFather
        '
        Me.tabFather.Controls.Add(Me.GroupBox8)
        Me.tabFather.Location = New System.Drawing.Point(4, 22)
        Me.tabFather.Name = "tabFather"
        Me.tabFather.Size = New System.Drawing.Size(414, 327)
        Me.tabFather.TabIndex = 2
        Me.tabFather.Text = "Father"
        Me.tabFather.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.Panel5)
        Me.GroupBox8.Controls.Add(Me.Panel4)
        Me.GroupBox8.Controls.Add(Me.Panel3)
        Me.GroupBox8.Controls.Add(Me.Panel2)
        Me.GroupBox8.Location = New System.Drawing.Point(5, -3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(406, 339)
        Me.GroupBox8.TabIndex = 12
        Me.GroupBox8.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.txtPostalF)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.txtResidentialF)
        Me.Panel5.Location = New System.Drawing.Point(8, 183)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(390, 147)
        Me.Panel5.TabIndex = 174
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(8, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 13)
        Me.Label13.TabIndex = 168
        Me.Label13.Text = "Residential"
        '
        'txtPostalF
        '
        Me.txtPostalF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostalF.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostalF.ForeColor = System.Drawing.Color.Maroon
        Me.txtPostalF.Location = New System.Drawing.Point(81, 56)
        Me.txtPostalF.Multiline = True
        Me.txtPostalF.Name = "txtPostalF"
        Me.txtPostalF.ReadOnly = True
        Me.txtPostalF.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPostalF.Size = New System.Drawing.Size(300, 81)
        Me.txtPostalF.TabIndex = 166
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(36, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 169
        Me.Label16.Text = "Postal"
        '
        'txtResidentialF
        '
        Me.txtResidentialF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResidentialF.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResidentialF.ForeColor = System.Drawing.Color.Maroon
        Me.txtResidentialF.Location = New System.Drawing.Point(81, 11)
        Me.txtResidentialF.Multiline = True
        Me.txtResidentialF.Name = "txtResidentialF"
        Me.txtResidentialF.ReadOnly = True
        Me.txtResidentialF.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResidentialF.Size = New System.Drawing.Size(300, 41)
        Me.txtResidentialF.TabIndex = 165
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.txtEmailF)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.txtContactF)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Location = New System.Drawing.Point(8, 120)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(390, 57)
        Me.Panel4.TabIndex = 173
        '
        'txtEmailF
        '
        Me.txtEmailF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmailF.Enabled = False
        Me.txtEmailF.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailF.ForeColor = System.Drawing.Color.Maroon
        Me.txtEmailF.Location = New System.Drawing.Point(81, 30)
        Me.txtEmailF.Name = "txtEmailF"
        Me.txtEmailF.Size = New System.Drawing.Size(300, 21)
        Me.txtEmailF.TabIndex = 164
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(41, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 170
        Me.Label15.Text = "Email"
        '
        'txtContactF
        '
        Me.txtContactF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContactF.Enabled = False
        Me.txtContactF.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactF.ForeColor = System.Drawing.Color.Maroon
        Me.txtContactF.Location = New System.Drawing.Point(81, 6)
        Me.txtContactF.Name = "txtContactF"
        Me.txtContactF.Size = New System.Drawing.Size(300, 21)
        Me.txtContactF.TabIndex = 163
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(27, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 167
        Me.Label17.Text = "Contact"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.txtPlaceWorkF)
        Me.Panel3.Controls.Add(Me.cmbProfessionF)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Location = New System.Drawing.Point(8, 56)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(390, 58)
        Me.Panel3.TabIndex = 172
        '
        'txtPlaceWorkF
        '
        Me.txtPlaceWorkF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlaceWorkF.Enabled = False
        Me.txtPlaceWorkF.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlaceWorkF.ForeColor = System.Drawing.Color.Maroon
        Me.txtPlaceWorkF.Location = New System.Drawing.Point(81, 31)
        Me.txtPlaceWorkF.Name = "txtPlaceWorkF"
        Me.txtPlaceWorkF.Size = New System.Drawing.Size(300, 21)
        Me.txtPlaceWorkF.TabIndex = 160
        '
        'cmbProfessionF
        '
        Me.cmbProfessionF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProfessionF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfessionF.Enabled = False
        Me.cmbProfessionF.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProfessionF.ForeColor = System.Drawing.Color.Maroon
        Me.cmbProfessionF.FormattingEnabled = True
        Me.cmbProfessionF.Location = New System.Drawing.Point(81, 6)
        Me.cmbProfessionF.Name = "cmbProfessionF"
        Me.cmbProfessionF.Size = New System.Drawing.Size(300, 22)
        Me.cmbProfessionF.TabIndex = 158
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(8, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "Work Place"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(12, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 159
        Me.Label12.Text = "Profession"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.txtNameF)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(8, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(390, 36)
        Me.Panel2.TabIndex = 171
        '
        'txtNameF
        '
        Me.txtNameF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameF.Enabled = False
        Me.txtNameF.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameF.ForeColor = System.Drawing.Color.Maroon
        Me.txtNameF.Location = New System.Drawing.Point(81, 8)
        Me.txtNameF.Name = "txtNameF"
        Me.txtNameF.Size = New System.Drawing.Size(300, 21)
        Me.txtNameF.TabIndex = 157
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(39, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "Name"
        '
        'tabMother
        '
        Me.tabMother.Controls.Add(Me.GroupBox9)
        Me.tabMother.Location = New System.Drawing.Point(4, 22)
        Me.tabMother.Name = "tabMother"
        Me.tabMother.Size = New System.Drawing.Size(414, 327)
        Me.tabMother.TabIndex = 3
        Me.tabMother.Text = "Mother"
        Me.tabMother.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.Panel6)
        Me.GroupBox9.Controls.Add(Me.Panel7)
        Me.GroupBox9.Controls.Add(Me.Panel8)
        Me.GroupBox9.Controls.Add(Me.Panel9)
        Me.GroupBox9.Location = New System.Drawing.Point(5, -3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(406, 340)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.txtPostalM)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.txtResidentialM)
        Me.Panel6.Location = New System.Drawing.Point(8, 181)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(390, 147)
        Me.Panel6.TabIndex = 178
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(9, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 13)
        Me.Label18.TabIndex = 168
        Me.Label18.Text = "Residential"
        '
        'txtPostalM
        '
        Me.txtPostalM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostalM.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostalM.ForeColor = System.Drawing.Color.Maroon
        Me.txtPostalM.Location = New System.Drawing.Point(81, 56)
        Me.txtPostalM.Multiline = True
        Me.txtPostalM.Name = "txtPostalM"
        Me.txtPostalM.ReadOnly = True
        Me.txtPostalM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPostalM.Size = New System.Drawing.Size(300, 81)
        Me.txtPostalM.TabIndex = 166
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(37, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 169
        Me.Label19.Text = "Postal"
        '
        'txtResidentialM
        '
        Me.txtResidentialM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResidentialM.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResidentialM.ForeColor = System.Drawing.Color.Maroon
        Me.txtResidentialM.Location = New System.Drawing.Point(81, 11)
        Me.txtResidentialM.Multiline = True
        Me.txtResidentialM.Name = "txtResidentialM"
        Me.txtResidentialM.ReadOnly = True
        Me.txtResidentialM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResidentialM.Size = New System.Drawing.Size(300, 41)
        Me.txtResidentialM.TabIndex = 165
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel7.Controls.Add(Me.txtEmailM)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.txtContactM)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Location = New System.Drawing.Point(8, 118)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(390, 57)
        Me.Panel7.TabIndex = 177
        '
        'txtEmailM
        '
        Me.txtEmailM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmailM.Enabled = False
        Me.txtEmailM.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailM.ForeColor = System.Drawing.Color.Maroon
        Me.txtEmailM.Location = New System.Drawing.Point(81, 30)
        Me.txtEmailM.Name = "txtEmailM"
        Me.txtEmailM.Size = New System.Drawing.Size(300, 21)
        Me.txtEmailM.TabIndex = 164
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(42, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 170
        Me.Label20.Text = "Email"
        '
        'txtContactM
        '
        Me.txtContactM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContactM.Enabled = False
        Me.txtContactM.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactM.ForeColor = System.Drawing.Color.Maroon
        Me.txtContactM.Location = New System.Drawing.Point(81, 6)
        Me.txtContactM.Name = "txtContactM"
        Me.txtContactM.Size = New System.Drawing.Size(300, 21)
        Me.txtContactM.TabIndex = 163
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(28, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 167
        Me.Label21.Text = "Contact"
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel8.Controls.Add(Me.txtPlaceWorkM)
        Me.Panel8.Controls.Add(Me.cmbProfessionM)
        Me.Panel8.Controls.Add(Me.Label22)
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Location = New System.Drawing.Point(8, 54)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(390, 58)
        Me.Panel8.TabIndex = 176
        '
        'txtPlaceWorkM
        '
        Me.txtPlaceWorkM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlaceWorkM.Enabled = False
        Me.txtPlaceWorkM.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlaceWorkM.ForeColor = System.Drawing.Color.Maroon
        Me.txtPlaceWorkM.Location = New System.Drawing.Point(81, 31)
        Me.txtPlaceWorkM.Name = "txtPlaceWorkM"
        Me.txtPlaceWorkM.Size = New System.Drawing.Size(300, 21)
        Me.txtPlaceWorkM.TabIndex = 160
        '
        'cmbProfessionM
        '
        Me.cmbProfessionM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProfessionM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfessionM.Enabled = False
        Me.cmbProfessionM.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProfessionM.ForeColor = System.Drawing.Color.Maroon
        Me.cmbProfessionM.FormattingEnabled = True
        Me.cmbProfessionM.Location = New System.Drawing.Point(81, 6)
        Me.cmbProfessionM.Name = "cmbProfessionM"
        Me.cmbProfessionM.Size = New System.Drawing.Size(300, 22)
        Me.cmbProfessionM.TabIndex = 158
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(9, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 13)
        Me.Label22.TabIndex = 161
        Me.Label22.Text = "Work Place"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(13, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 159
        Me.Label23.Text = "Profession"
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Controls.Add(Me.txtNameM)
        Me.Panel9.Controls.Add(Me.Label24)
        Me.Panel9.Location = New System.Drawing.Point(8, 12)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(390, 36)
        Me.Panel9.TabIndex = 175
        '
        'txtNameM
        '
        Me.txtNameM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameM.Enabled = False
        Me.txtNameM.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameM.ForeColor = System.Drawing.Color.Maroon
        Me.txtNameM.Location = New System.Drawing.Point(81, 8)
        Me.txtNameM.Name = "txtNameM"
        Me.txtNameM.Size = New System.Drawing.Size(300, 21)
        Me.txtNameM.TabIndex = 157
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(40, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(39, 13)
        Me.Label24.TabIndex = 162
        Me.Label24.Text = "Name"
        '
        'tabGuardian
        '
        Me.tabGuardian.Controls.Add(Me.GroupBox10)
        Me.tabGuardian.Location = New System.Drawing.Point(4, 22)
        Me.tabGuardian.Name = "tabGuardian"
        Me.tabGuardian.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGuardian.Size = New System.Drawing.Size(414, 327)
        Me.tabGuardian.TabIndex = 1
        Me.tabGuardian.Text = "Guardian"
        Me.tabGuardian.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.Panel10)
        Me.GroupBox10.Controls.Add(Me.Panel11)
        Me.GroupBox10.Controls.Add(Me.Panel12)
        Me.GroupBox10.Controls.Add(Me.Panel13)
        Me.GroupBox10.Location = New System.Drawing.Point(5, -3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(403, 328)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel10.Controls.Add(Me.Label25)
        Me.Panel10.Controls.Add(Me.txtPostalG)
        Me.Panel10.Controls.Add(Me.Label26)
        Me.Panel10.Controls.Add(Me.txtResidentialG)
        Me.Panel10.Location = New System.Drawing.Point(8, 182)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(387, 134)
        Me.Panel10.TabIndex = 178
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(9, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 13)
        Me.Label25.TabIndex = 168
        Me.Label25.Text = "Residential"
        '
        'txtPostalG
        '
        Me.txtPostalG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostalG.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostalG.ForeColor = System.Drawing.Color.Maroon
        Me.txtPostalG.Location = New System.Drawing.Point(81, 56)
        Me.txtPostalG.Multiline = True
        Me.txtPostalG.Name = "txtPostalG"
        Me.txtPostalG.ReadOnly = True
        Me.txtPostalG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPostalG.Size = New System.Drawing.Size(297, 68)
        Me.txtPostalG.TabIndex = 166
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(37, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(42, 13)
        Me.Label26.TabIndex = 169
        Me.Label26.Text = "Postal"
        '
        'txtResidentialG
        '
        Me.txtResidentialG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResidentialG.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResidentialG.ForeColor = System.Drawing.Color.Maroon
        Me.txtResidentialG.Location = New System.Drawing.Point(81, 11)
        Me.txtResidentialG.Multiline = True
        Me.txtResidentialG.Name = "txtResidentialG"
        Me.txtResidentialG.ReadOnly = True
        Me.txtResidentialG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResidentialG.Size = New System.Drawing.Size(297, 41)
        Me.txtResidentialG.TabIndex = 165
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel11.Controls.Add(Me.txtEmailG)
        Me.Panel11.Controls.Add(Me.Label27)
        Me.Panel11.Controls.Add(Me.txtContactG)
        Me.Panel11.Controls.Add(Me.Label29)
        Me.Panel11.Location = New System.Drawing.Point(8, 119)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(387, 57)
        Me.Panel11.TabIndex = 177
        '
        'txtEmailG
        '
        Me.txtEmailG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmailG.Enabled = False
        Me.txtEmailG.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailG.ForeColor = System.Drawing.Color.Maroon
        Me.txtEmailG.Location = New System.Drawing.Point(81, 30)
        Me.txtEmailG.Name = "txtEmailG"
        Me.txtEmailG.Size = New System.Drawing.Size(297, 21)
        Me.txtEmailG.TabIndex = 164
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(42, 33)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 13)
        Me.Label27.TabIndex = 170
        Me.Label27.Text = "Email"
        '
        'txtContactG
        '
        Me.txtContactG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContactG.Enabled = False
        Me.txtContactG.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactG.ForeColor = System.Drawing.Color.Maroon
        Me.txtContactG.Location = New System.Drawing.Point(81, 6)
        Me.txtContactG.Name = "txtContactG"
        Me.txtContactG.Size = New System.Drawing.Size(297, 21)
        Me.txtContactG.TabIndex = 163
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(28, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 13)
        Me.Label29.TabIndex = 167
        Me.Label29.Text = "Contact"
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel12.Controls.Add(Me.txtPlaceWorkG)
        Me.Panel12.Controls.Add(Me.cmbProfessionG)
        Me.Panel12.Controls.Add(Me.Label30)
        Me.Panel12.Controls.Add(Me.Label31)
        Me.Panel12.Location = New System.Drawing.Point(8, 55)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(387, 58)
        Me.Panel12.TabIndex = 176
        '
        'txtPlaceWorkG
        '
        Me.txtPlaceWorkG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlaceWorkG.Enabled = False
        Me.txtPlaceWorkG.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlaceWorkG.ForeColor = System.Drawing.Color.Maroon
        Me.txtPlaceWorkG.Location = New System.Drawing.Point(81, 31)
        Me.txtPlaceWorkG.Name = "txtPlaceWorkG"
        Me.txtPlaceWorkG.Size = New System.Drawing.Size(297, 21)
        Me.txtPlaceWorkG.TabIndex = 160
        '
        'cmbProfessionG
        '
        Me.cmbProfessionG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProfessionG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfessionG.Enabled = False
        Me.cmbProfessionG.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProfessionG.ForeColor = System.Drawing.Color.Maroon
        Me.cmbProfessionG.FormattingEnabled = True
        Me.cmbProfessionG.Location = New System.Drawing.Point(81, 6)
        Me.cmbProfessionG.Name = "cmbProfessionG"
        Me.cmbProfessionG.Size = New System.Drawing.Size(297, 22)
        Me.cmbProfessionG.TabIndex = 158
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(9, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 13)
        Me.Label30.TabIndex = 161
        Me.Label30.Text = "Work Place"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(13, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(66, 13)
        Me.Label31.TabIndex = 159
        Me.Label31.Text = "Profession"
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Controls.Add(Me.txtNameG)
        Me.Panel13.Controls.Add(Me.Label32)
        Me.Panel13.Location = New System.Drawing.Point(8, 13)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(387, 36)
        Me.Panel13.TabIndex = 175
        '
        'txtNameG
        '
        Me.txtNameG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameG.Enabled = False
        Me.txtNameG.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameG.ForeColor = System.Drawing.Color.Maroon
        Me.txtNameG.Location = New System.Drawing.Point(81, 8)
        Me.txtNameG.Name = "txtNameG"
        Me.txtNameG.Size = New System.Drawing.Size(297, 21)
        Me.txtNameG.TabIndex = 157
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(40, 11)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 13)
        Me.Label32.TabIndex = 162
        Me.Label32.Text = "Name"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.LightGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(905, 515)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(76, 28)
        Me.cmdClose.TabIndex = 9
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.Color.LightGray
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(829, 515)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(76, 28)
        Me.cmdDelete.TabIndex = 8
        Me.cmdDelete.Text = "&Disenroll"
        Me.ToolTipEnrol.SetToolTip(Me.cmdDelete, "Remove the Selected Students from the specified Class Term")
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.LightGray
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(753, 515)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(76, 28)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "&Enroll"
        Me.ToolTipEnrol.SetToolTip(Me.cmdSave, "Enroll the Selected Students in the specified Class Term")
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'v11DataAdapter
        '
        Me.v11DataAdapter.DeleteCommand = Me.v11Command
        Me.v11DataAdapter.InsertCommand = Me.v11Command
        Me.v11DataAdapter.SelectCommand = Me.v11Command
        Me.v11DataAdapter.UpdateCommand = Me.v11Command
        '
        'v11Command
        '
        Me.v11Command.Connection = Me.v11Connection
        '
        'v11DataSet
        '
        Me.v11DataSet.DataSetName = "NewDataSet"
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(67, 26)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(81, 22)
        Me.cmbTermCode.TabIndex = 0
        Me.ToolTipEnrol.SetToolTip(Me.cmbTermCode, "Class Term")
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Location = New System.Drawing.Point(149, 26)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(26, 22)
        Me.cmdLookupTerm.TabIndex = 1
        Me.ToolTipEnrol.SetToolTip(Me.cmdLookupTerm, "Lookup for Class Term")
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(176, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 14)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Year [AY]"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Enabled = False
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Maiandra GD", 8.25!)
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(177, 26)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(91, 22)
        Me.cmbAcademicYear.TabIndex = 24
        '
        'dateStartTerm
        '
        Me.dateStartTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateStartTerm.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateStartTerm.CustomFormat = "dd/MM/yyyy"
        Me.dateStartTerm.Enabled = False
        Me.dateStartTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateStartTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateStartTerm.Location = New System.Drawing.Point(606, 27)
        Me.dateStartTerm.Name = "dateStartTerm"
        Me.dateStartTerm.Size = New System.Drawing.Size(96, 21)
        Me.dateStartTerm.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(603, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 14)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "This term begins"
        '
        'cmbClass
        '
        Me.cmbClass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClass.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(271, 26)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(264, 22)
        Me.cmbClass.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(536, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 14)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Term"
        '
        'cmbTerm
        '
        Me.cmbTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 14
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(538, 26)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(67, 22)
        Me.cmbTerm.TabIndex = 19
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(270, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 14)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Class"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(773, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Import from previous Term"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Teal
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(714, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 53)
        Me.Button2.TabIndex = 11
        Me.Button2.UseVisualStyleBackColor = False
        '
        'cmdLookupTermCodeImport
        '
        Me.cmdLookupTermCodeImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupTermCodeImport.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupTermCodeImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTermCodeImport.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTermCodeImport.Location = New System.Drawing.Point(943, 26)
        Me.cmdLookupTermCodeImport.Name = "cmdLookupTermCodeImport"
        Me.cmdLookupTermCodeImport.Size = New System.Drawing.Size(26, 22)
        Me.cmdLookupTermCodeImport.TabIndex = 10
        Me.ToolTipEnrol.SetToolTip(Me.cmdLookupTermCodeImport, "Lookup for Class Term to import it's students")
        Me.cmdLookupTermCodeImport.UseVisualStyleBackColor = False
        '
        'cmbTermCodeImport
        '
        Me.cmbTermCodeImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTermCodeImport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCodeImport.Enabled = False
        Me.cmbTermCodeImport.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCodeImport.FormattingEnabled = True
        Me.cmbTermCodeImport.Location = New System.Drawing.Point(775, 26)
        Me.cmbTermCodeImport.Name = "cmbTermCodeImport"
        Me.cmbTermCodeImport.Size = New System.Drawing.Size(166, 22)
        Me.cmbTermCodeImport.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(65, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Select Term"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Teal
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 53)
        Me.Button1.TabIndex = 7
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LovDataAdapter
        '
        Me.LovDataAdapter.DeleteCommand = Me.LovCommand
        Me.LovDataAdapter.InsertCommand = Me.LovCommand
        Me.LovDataAdapter.SelectCommand = Me.LovCommand
        Me.LovDataAdapter.UpdateCommand = Me.LovCommand
        '
        'LovCommand
        '
        Me.LovCommand.Connection = Me.LovConnection
        '
        'LovDataSet
        '
        Me.LovDataSet.DataSetName = "NewDataSet"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(172, 13)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(101, 106)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel15.BackColor = System.Drawing.Color.Lavender
        Me.Panel15.Controls.Add(Me.cmdLookup)
        Me.Panel15.Controls.Add(Me.cmdSearchStudent)
        Me.Panel15.Controls.Add(Me.cmdEStudents)
        Me.Panel15.Controls.Add(Me.cmdStudentTitle)
        Me.Panel15.Controls.Add(Me.listboxName)
        Me.Panel15.Controls.Add(Me.listboxID)
        Me.Panel15.Controls.Add(Me.listboxES_Name)
        Me.Panel15.Controls.Add(Me.listboxES_ID)
        Me.Panel15.Location = New System.Drawing.Point(5, 74)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(524, 402)
        Me.Panel15.TabIndex = 52
        '
        'Panel16
        '
        Me.Panel16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel16.BackColor = System.Drawing.Color.Lavender
        Me.Panel16.Controls.Add(Me.cmdStudentCordinator)
        Me.Panel16.Controls.Add(Me.GroupBox5)
        Me.Panel16.Location = New System.Drawing.Point(532, 74)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(448, 402)
        Me.Panel16.TabIndex = 53
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BackColor = System.Drawing.Color.Lavender
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Controls.Add(Me.cmbAcademicYear)
        Me.Panel17.Controls.Add(Me.dateStartTerm)
        Me.Panel17.Controls.Add(Me.Label5)
        Me.Panel17.Controls.Add(Me.cmbClass)
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Controls.Add(Me.Button1)
        Me.Panel17.Controls.Add(Me.cmbTerm)
        Me.Panel17.Controls.Add(Me.cmbTermCode)
        Me.Panel17.Controls.Add(Me.Label36)
        Me.Panel17.Controls.Add(Me.cmdLookupTerm)
        Me.Panel17.Controls.Add(Me.Label2)
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Controls.Add(Me.Button2)
        Me.Panel17.Controls.Add(Me.cmbTermCodeImport)
        Me.Panel17.Controls.Add(Me.cmdLookupTermCodeImport)
        Me.Panel17.Location = New System.Drawing.Point(5, 7)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(975, 62)
        Me.Panel17.TabIndex = 54
        '
        'myProgressBar
        '
        Me.myProgressBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myProgressBar.Location = New System.Drawing.Point(6, 510)
        Me.myProgressBar.Name = "myProgressBar"
        Me.myProgressBar.Size = New System.Drawing.Size(973, 4)
        Me.myProgressBar.TabIndex = 55
        Me.myProgressBar.Visible = False
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Location = New System.Drawing.Point(1, 519)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(185, 20)
        Me.Label40.TabIndex = 157
        Me.Label40.Text = "STUDENTS' ENROLLMENT"
        '
        'frmEnrollStudent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(986, 548)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.myProgressBar)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEnrollStudent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabStudentInfo.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFather.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tabMother.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.tabGuardian.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
