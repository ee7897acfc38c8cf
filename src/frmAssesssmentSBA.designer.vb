Partial Class frmAssesssmentSBA
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssesssmentSBA))
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.timeCreated = New System.Windows.Forms.DateTimePicker()
        Me.txtClass = New System.Windows.Forms.TextBox()
        Me.txtTerm = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dateNextTerm = New System.Windows.Forms.DateTimePicker()
        Me.cmdStudentName = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbAY = New System.Windows.Forms.ComboBox()
        Me.txtDemotionClass = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPromotionClass = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtExpectedAttendance = New System.Windows.Forms.TextBox()
        Me.cmbClassCode = New System.Windows.Forms.ComboBox()
        Me.txtEnrolledNo = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNoSubjects = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTermCode = New System.Windows.Forms.ComboBox()
        Me.txtNoStudents = New System.Windows.Forms.TextBox()
        Me.cmbStudent = New System.Windows.Forms.ComboBox()
        Me.dateCreated = New System.Windows.Forms.DateTimePicker()
        Me.txtUserID = New System.Windows.Forms.TextBox()
        Me.v11DataSet = New System.Data.DataSet()
        Me.v11Connection = New System.Data.OleDb.OleDbConnection()
        Me.v11Command = New System.Data.OleDb.OleDbCommand()
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.LovConnection = New System.Data.OleDb.OleDbConnection()
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.LovCommand = New System.Data.OleDb.OleDbCommand()
        Me.LovDataSet = New System.Data.DataSet()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.bgWorker = New System.ComponentModel.BackgroundWorker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtExaminer = New System.Windows.Forms.TextBox()
        Me.chkSubjTeacher = New System.Windows.Forms.CheckBox()
        Me.panel_SBA = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbAchievedRawES = New System.Windows.Forms.ComboBox()
        Me.cmbTotal_ES = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txt_sba_label_raw_es = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtExamScore = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtClassScore = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbClassScoreRate = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtTotalTest = New System.Windows.Forms.TextBox()
        Me.txtTotalTestAchieved = New System.Windows.Forms.TextBox()
        Me.cmbAchieved_4 = New System.Windows.Forms.ComboBox()
        Me.cmbAchieved_3 = New System.Windows.Forms.ComboBox()
        Me.cmbAchieved_2 = New System.Windows.Forms.ComboBox()
        Me.cmbAchieved_1 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cmbTestTotal_4 = New System.Windows.Forms.ComboBox()
        Me.cmbTestTotal_3 = New System.Windows.Forms.ComboBox()
        Me.cmbTestTotal_2 = New System.Windows.Forms.ComboBox()
        Me.cmbTestTotal_1 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtTotalMarks = New System.Windows.Forms.TextBox()
        Me.txtTotalLimit = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbMarks4 = New System.Windows.Forms.ComboBox()
        Me.cmbMarks3 = New System.Windows.Forms.ComboBox()
        Me.cmbMarks2 = New System.Windows.Forms.ComboBox()
        Me.cmbMarks1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbL4 = New System.Windows.Forms.ComboBox()
        Me.cmbL3 = New System.Windows.Forms.ComboBox()
        Me.cmbL2 = New System.Windows.Forms.ComboBox()
        Me.cmbL1 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_sba_label_4 = New System.Windows.Forms.TextBox()
        Me.txt_sba_label_3 = New System.Windows.Forms.TextBox()
        Me.txt_sba_label_2 = New System.Windows.Forms.TextBox()
        Me.txt_sba_label_1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkIsSBA = New System.Windows.Forms.CheckBox()
        Me.lblSubjectCode = New System.Windows.Forms.Label()
        Me.cmbSelectSubj = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtSubjectTeacher = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtClassTeacher = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdStudent = New System.Windows.Forms.Button()
        Me.cmdLookupStudent = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdLookupTerm = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ToolTipAss = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdeSign = New System.Windows.Forms.Button()
        Me.cmdSubjTeacher = New System.Windows.Forms.Button()
        Me.cmdExaminers = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.picMinimizeForm = New System.Windows.Forms.PictureBox()
        Me.cmdImportSBA = New System.Windows.Forms.Button()
        Me.panel_all = New System.Windows.Forms.Panel()
        Me.picStudent = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picAdministration = New System.Windows.Forms.PictureBox()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.panel_SBA.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_all.SuspendLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAdministration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label71.Location = New System.Drawing.Point(34, 14)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 46
        Me.Label71.Text = "Created Date"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label70.Location = New System.Drawing.Point(77, 36)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(29, 13)
        Me.Label70.TabIndex = 45
        Me.Label70.Text = "User"
        '
        'timeCreated
        '
        Me.timeCreated.CustomFormat = "H:mm:ss"
        Me.timeCreated.Enabled = False
        Me.timeCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.timeCreated.Location = New System.Drawing.Point(206, 10)
        Me.timeCreated.Name = "timeCreated"
        Me.timeCreated.Size = New System.Drawing.Size(84, 21)
        Me.timeCreated.TabIndex = 44
        '
        'txtClass
        '
        Me.txtClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClass.Location = New System.Drawing.Point(112, 63)
        Me.txtClass.Name = "txtClass"
        Me.txtClass.ReadOnly = True
        Me.txtClass.Size = New System.Drawing.Size(202, 20)
        Me.txtClass.TabIndex = 145
        '
        'txtTerm
        '
        Me.txtTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerm.Location = New System.Drawing.Point(112, 87)
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.ReadOnly = True
        Me.txtTerm.Size = New System.Drawing.Size(202, 20)
        Me.txtTerm.TabIndex = 144
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(30, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 16)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "Current Term"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(29, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 16)
        Me.Label9.TabIndex = 142
        Me.Label9.Text = "Current Class"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(11, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 16)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Next Term Begins"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dateNextTerm
        '
        Me.dateNextTerm.CustomFormat = "dd-MMM-yyyy"
        Me.dateNextTerm.Enabled = False
        Me.dateNextTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateNextTerm.Location = New System.Drawing.Point(112, 185)
        Me.dateNextTerm.Name = "dateNextTerm"
        Me.dateNextTerm.Size = New System.Drawing.Size(111, 20)
        Me.dateNextTerm.TabIndex = 10
        '
        'cmdStudentName
        '
        Me.cmdStudentName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdStudentName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudentName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStudentName.ForeColor = System.Drawing.Color.Navy
        Me.cmdStudentName.Location = New System.Drawing.Point(4, 4)
        Me.cmdStudentName.Name = "cmdStudentName"
        Me.cmdStudentName.Size = New System.Drawing.Size(554, 30)
        Me.cmdStudentName.TabIndex = 141
        Me.cmdStudentName.Text = "Subject Marks Details"
        Me.cmdStudentName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStudentName.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(26, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Academic Year"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipAss.SetToolTip(Me.Label11, "Academic Year")
        '
        'cmbAY
        '
        Me.cmbAY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAY.Enabled = False
        Me.cmbAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAY.FormattingEnabled = True
        Me.cmbAY.ItemHeight = 13
        Me.cmbAY.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "-------------", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030", "-------------", "2030-2031", "2031-2032", "2032-2033", "2033-2034", "2034-2035", "2035-2036", "2036-2037", "2037-2038", "2038-2039", "2039-2040", "-------------"})
        Me.cmbAY.Location = New System.Drawing.Point(112, 38)
        Me.cmbAY.Name = "cmbAY"
        Me.cmbAY.Size = New System.Drawing.Size(111, 21)
        Me.cmbAY.TabIndex = 27
        '
        'txtDemotionClass
        '
        Me.txtDemotionClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDemotionClass.ForeColor = System.Drawing.Color.Maroon
        Me.txtDemotionClass.Location = New System.Drawing.Point(112, 161)
        Me.txtDemotionClass.Name = "txtDemotionClass"
        Me.txtDemotionClass.ReadOnly = True
        Me.txtDemotionClass.Size = New System.Drawing.Size(202, 20)
        Me.txtDemotionClass.TabIndex = 25
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(27, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Demoted Class"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPromotionClass
        '
        Me.txtPromotionClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPromotionClass.ForeColor = System.Drawing.Color.Maroon
        Me.txtPromotionClass.Location = New System.Drawing.Point(112, 137)
        Me.txtPromotionClass.Name = "txtPromotionClass"
        Me.txtPromotionClass.ReadOnly = True
        Me.txtPromotionClass.Size = New System.Drawing.Size(202, 20)
        Me.txtPromotionClass.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(25, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Promoted Class"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(115, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Student No."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(108, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Term Code"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(103, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 13)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Enrollment ID"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(45, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 13)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Class Code"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(250, 116)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(58, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Term Days"
        '
        'txtExpectedAttendance
        '
        Me.txtExpectedAttendance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtExpectedAttendance.Location = New System.Drawing.Point(210, 112)
        Me.txtExpectedAttendance.Name = "txtExpectedAttendance"
        Me.txtExpectedAttendance.ReadOnly = True
        Me.txtExpectedAttendance.Size = New System.Drawing.Size(102, 20)
        Me.txtExpectedAttendance.TabIndex = 13
        '
        'cmbClassCode
        '
        Me.cmbClassCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClassCode.Enabled = False
        Me.cmbClassCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClassCode.FormattingEnabled = True
        Me.cmbClassCode.Location = New System.Drawing.Point(112, 13)
        Me.cmbClassCode.Name = "cmbClassCode"
        Me.cmbClassCode.Size = New System.Drawing.Size(111, 21)
        Me.cmbClassCode.TabIndex = 6
        '
        'txtEnrolledNo
        '
        Me.txtEnrolledNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnrolledNo.Location = New System.Drawing.Point(193, 36)
        Me.txtEnrolledNo.Name = "txtEnrolledNo"
        Me.txtEnrolledNo.ReadOnly = True
        Me.txtEnrolledNo.Size = New System.Drawing.Size(110, 20)
        Me.txtEnrolledNo.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Lavender
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(504, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 13)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Students"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(156, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Subjects"
        '
        'txtNoSubjects
        '
        Me.txtNoSubjects.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtNoSubjects.ForeColor = System.Drawing.Color.Maroon
        Me.txtNoSubjects.Location = New System.Drawing.Point(112, 112)
        Me.txtNoSubjects.Name = "txtNoSubjects"
        Me.txtNoSubjects.ReadOnly = True
        Me.txtNoSubjects.Size = New System.Drawing.Size(96, 20)
        Me.txtNoSubjects.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Term"
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(111, 31)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(112, 21)
        Me.cmbTermCode.TabIndex = 0
        '
        'txtNoStudents
        '
        Me.txtNoStudents.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNoStudents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtNoStudents.ForeColor = System.Drawing.Color.Maroon
        Me.txtNoStudents.Location = New System.Drawing.Point(475, 13)
        Me.txtNoStudents.Name = "txtNoStudents"
        Me.txtNoStudents.ReadOnly = True
        Me.txtNoStudents.Size = New System.Drawing.Size(74, 13)
        Me.txtNoStudents.TabIndex = 5
        '
        'cmbStudent
        '
        Me.cmbStudent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStudent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStudent.FormattingEnabled = True
        Me.cmbStudent.Location = New System.Drawing.Point(193, 8)
        Me.cmbStudent.Name = "cmbStudent"
        Me.cmbStudent.Size = New System.Drawing.Size(110, 21)
        Me.cmbStudent.TabIndex = 3
        '
        'dateCreated
        '
        Me.dateCreated.CustomFormat = "dd-MMM-yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(112, 10)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(92, 21)
        Me.dateCreated.TabIndex = 43
        '
        'txtUserID
        '
        Me.txtUserID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.Location = New System.Drawing.Point(112, 33)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(178, 21)
        Me.txtUserID.TabIndex = 42
        '
        'v11DataSet
        '
        Me.v11DataSet.DataSetName = "NewDataSet"
        '
        'v11Connection
        '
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
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(857, 465)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(58, 24)
        Me.cmdClose.TabIndex = 9
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(799, 465)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(58, 24)
        Me.cmdDelete.TabIndex = 8
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(753, 465)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(46, 24)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'LovConnection
        '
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
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.Color.Teal
        Me.cmdNext.Location = New System.Drawing.Point(602, 465)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(58, 24)
        Me.cmdNext.TabIndex = 16
        Me.cmdNext.Text = "Ne&xt |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBack.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.Teal
        Me.cmdBack.Location = New System.Drawing.Point(544, 465)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(58, 24)
        Me.cmdBack.TabIndex = 15
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'bgWorker
        '
        Me.bgWorker.WorkerReportsProgress = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.txtExaminer)
        Me.Panel1.Controls.Add(Me.chkSubjTeacher)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.txtNoStudents)
        Me.Panel1.Controls.Add(Me.panel_SBA)
        Me.Panel1.Controls.Add(Me.chkIsSBA)
        Me.Panel1.Controls.Add(Me.lblSubjectCode)
        Me.Panel1.Controls.Add(Me.cmbSelectSubj)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.cmdStudentName)
        Me.Panel1.Location = New System.Drawing.Point(354, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(562, 346)
        Me.Panel1.TabIndex = 172
        '
        'txtExaminer
        '
        Me.txtExaminer.BackColor = System.Drawing.Color.Lavender
        Me.txtExaminer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExaminer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExaminer.ForeColor = System.Drawing.Color.Maroon
        Me.txtExaminer.Location = New System.Drawing.Point(1, 86)
        Me.txtExaminer.Multiline = True
        Me.txtExaminer.Name = "txtExaminer"
        Me.txtExaminer.Size = New System.Drawing.Size(266, 20)
        Me.txtExaminer.TabIndex = 187
        '
        'chkSubjTeacher
        '
        Me.chkSubjTeacher.AutoSize = True
        Me.chkSubjTeacher.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSubjTeacher.Enabled = False
        Me.chkSubjTeacher.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubjTeacher.ForeColor = System.Drawing.Color.DarkRed
        Me.chkSubjTeacher.Location = New System.Drawing.Point(451, 38)
        Me.chkSubjTeacher.Name = "chkSubjTeacher"
        Me.chkSubjTeacher.Size = New System.Drawing.Size(108, 20)
        Me.chkSubjTeacher.TabIndex = 186
        Me.chkSubjTeacher.Text = "Subject Teacher"
        Me.chkSubjTeacher.UseVisualStyleBackColor = True
        '
        'panel_SBA
        '
        Me.panel_SBA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.panel_SBA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel_SBA.Controls.Add(Me.Panel12)
        Me.panel_SBA.Controls.Add(Me.Label20)
        Me.panel_SBA.Controls.Add(Me.Label19)
        Me.panel_SBA.Controls.Add(Me.Label18)
        Me.panel_SBA.Controls.Add(Me.Label17)
        Me.panel_SBA.Controls.Add(Me.txtTotalTest)
        Me.panel_SBA.Controls.Add(Me.txtTotalTestAchieved)
        Me.panel_SBA.Controls.Add(Me.cmbAchieved_4)
        Me.panel_SBA.Controls.Add(Me.cmbAchieved_3)
        Me.panel_SBA.Controls.Add(Me.cmbAchieved_2)
        Me.panel_SBA.Controls.Add(Me.cmbAchieved_1)
        Me.panel_SBA.Controls.Add(Me.Label41)
        Me.panel_SBA.Controls.Add(Me.cmbTestTotal_4)
        Me.panel_SBA.Controls.Add(Me.cmbTestTotal_3)
        Me.panel_SBA.Controls.Add(Me.cmbTestTotal_2)
        Me.panel_SBA.Controls.Add(Me.cmbTestTotal_1)
        Me.panel_SBA.Controls.Add(Me.Label45)
        Me.panel_SBA.Controls.Add(Me.Panel8)
        Me.panel_SBA.Controls.Add(Me.Panel7)
        Me.panel_SBA.Controls.Add(Me.txtTotalMarks)
        Me.panel_SBA.Controls.Add(Me.txtTotalLimit)
        Me.panel_SBA.Controls.Add(Me.Label24)
        Me.panel_SBA.Controls.Add(Me.cmbMarks4)
        Me.panel_SBA.Controls.Add(Me.cmbMarks3)
        Me.panel_SBA.Controls.Add(Me.cmbMarks2)
        Me.panel_SBA.Controls.Add(Me.cmbMarks1)
        Me.panel_SBA.Controls.Add(Me.Label23)
        Me.panel_SBA.Controls.Add(Me.cmbL4)
        Me.panel_SBA.Controls.Add(Me.cmbL3)
        Me.panel_SBA.Controls.Add(Me.cmbL2)
        Me.panel_SBA.Controls.Add(Me.cmbL1)
        Me.panel_SBA.Controls.Add(Me.Label16)
        Me.panel_SBA.Controls.Add(Me.txt_sba_label_4)
        Me.panel_SBA.Controls.Add(Me.txt_sba_label_3)
        Me.panel_SBA.Controls.Add(Me.txt_sba_label_2)
        Me.panel_SBA.Controls.Add(Me.txt_sba_label_1)
        Me.panel_SBA.Controls.Add(Me.Label14)
        Me.panel_SBA.Controls.Add(Me.Label15)
        Me.panel_SBA.Controls.Add(Me.Label13)
        Me.panel_SBA.Controls.Add(Me.Label7)
        Me.panel_SBA.Location = New System.Drawing.Point(4, 109)
        Me.panel_SBA.Name = "panel_SBA"
        Me.panel_SBA.Size = New System.Drawing.Size(553, 233)
        Me.panel_SBA.TabIndex = 185
        Me.panel_SBA.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel12.Controls.Add(Me.Label22)
        Me.Panel12.Controls.Add(Me.Panel11)
        Me.Panel12.Controls.Add(Me.Label26)
        Me.Panel12.Controls.Add(Me.Panel9)
        Me.Panel12.Location = New System.Drawing.Point(412, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(138, 222)
        Me.Panel12.TabIndex = 188
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label22.Location = New System.Drawing.Point(2, 92)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(87, 13)
        Me.Label22.TabIndex = 261
        Me.Label22.Text = "EXAM SCORE"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel11.Controls.Add(Me.Label31)
        Me.Panel11.Controls.Add(Me.cmbAchievedRawES)
        Me.Panel11.Controls.Add(Me.cmbTotal_ES)
        Me.Panel11.Controls.Add(Me.Label30)
        Me.Panel11.Controls.Add(Me.txt_sba_label_raw_es)
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.txtExamScore)
        Me.Panel11.Location = New System.Drawing.Point(4, 106)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(130, 112)
        Me.Panel11.TabIndex = 260
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(4, 37)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 18)
        Me.Label31.TabIndex = 244
        Me.Label31.Text = "Achieved"
        '
        'cmbAchievedRawES
        '
        Me.cmbAchievedRawES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAchievedRawES.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAchievedRawES.FormattingEnabled = True
        Me.cmbAchievedRawES.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbAchievedRawES.Location = New System.Drawing.Point(66, 36)
        Me.cmbAchievedRawES.Name = "cmbAchievedRawES"
        Me.cmbAchievedRawES.Size = New System.Drawing.Size(55, 21)
        Me.cmbAchievedRawES.TabIndex = 243
        '
        'cmbTotal_ES
        '
        Me.cmbTotal_ES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTotal_ES.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTotal_ES.FormattingEnabled = True
        Me.cmbTotal_ES.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "96", "97", "98", "99", "100"})
        Me.cmbTotal_ES.Location = New System.Drawing.Point(66, 62)
        Me.cmbTotal_ES.Name = "cmbTotal_ES"
        Me.cmbTotal_ES.Size = New System.Drawing.Size(55, 21)
        Me.cmbTotal_ES.TabIndex = 242
        Me.cmbTotal_ES.Text = "100"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label30.Location = New System.Drawing.Point(11, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 18)
        Me.Label30.TabIndex = 225
        Me.Label30.Text = "OUT OF"
        '
        'txt_sba_label_raw_es
        '
        Me.txt_sba_label_raw_es.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_raw_es.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_raw_es.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_raw_es.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_raw_es.Location = New System.Drawing.Point(5, 5)
        Me.txt_sba_label_raw_es.Multiline = True
        Me.txt_sba_label_raw_es.Name = "txt_sba_label_raw_es"
        Me.txt_sba_label_raw_es.ReadOnly = True
        Me.txt_sba_label_raw_es.Size = New System.Drawing.Size(123, 27)
        Me.txt_sba_label_raw_es.TabIndex = 224
        Me.txt_sba_label_raw_es.Text = "End of Term Exams (100%)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Lavender
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(66, 89)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 16)
        Me.Label21.TabIndex = 223
        Me.Label21.Text = "SCORE"
        '
        'txtExamScore
        '
        Me.txtExamScore.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExamScore.ForeColor = System.Drawing.Color.Maroon
        Me.txtExamScore.Location = New System.Drawing.Point(8, 86)
        Me.txtExamScore.Name = "txtExamScore"
        Me.txtExamScore.ReadOnly = True
        Me.txtExamScore.Size = New System.Drawing.Size(114, 23)
        Me.txtExamScore.TabIndex = 222
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label26.Location = New System.Drawing.Point(2, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 13)
        Me.Label26.TabIndex = 220
        Me.Label26.Text = "CLASS SCORE"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.txtClassScore)
        Me.Panel9.Controls.Add(Me.Label28)
        Me.Panel9.Controls.Add(Me.cmbClassScoreRate)
        Me.Panel9.Controls.Add(Me.Label25)
        Me.Panel9.Location = New System.Drawing.Point(4, 20)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(130, 64)
        Me.Panel9.TabIndex = 237
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Lavender
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(63, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 16)
        Me.Label29.TabIndex = 223
        Me.Label29.Text = "SCORE"
        '
        'txtClassScore
        '
        Me.txtClassScore.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClassScore.ForeColor = System.Drawing.Color.Maroon
        Me.txtClassScore.Location = New System.Drawing.Point(9, 34)
        Me.txtClassScore.Name = "txtClassScore"
        Me.txtClassScore.ReadOnly = True
        Me.txtClassScore.Size = New System.Drawing.Size(110, 23)
        Me.txtClassScore.TabIndex = 222
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label28.Location = New System.Drawing.Point(108, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 16)
        Me.Label28.TabIndex = 221
        Me.Label28.Text = "%"
        '
        'cmbClassScoreRate
        '
        Me.cmbClassScoreRate.Enabled = False
        Me.cmbClassScoreRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbClassScoreRate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClassScoreRate.FormattingEnabled = True
        Me.cmbClassScoreRate.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80"})
        Me.cmbClassScoreRate.Location = New System.Drawing.Point(56, 8)
        Me.cmbClassScoreRate.Name = "cmbClassScoreRate"
        Me.cmbClassScoreRate.Size = New System.Drawing.Size(46, 21)
        Me.cmbClassScoreRate.TabIndex = 219
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label25.Location = New System.Drawing.Point(15, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 16)
        Me.Label25.TabIndex = 218
        Me.Label25.Text = "Limit"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label20.Location = New System.Drawing.Point(211, 205)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 16)
        Me.Label20.TabIndex = 259
        Me.Label20.Text = "%"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label19.Location = New System.Drawing.Point(271, 204)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 16)
        Me.Label19.TabIndex = 258
        Me.Label19.Text = "%"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label18.Location = New System.Drawing.Point(330, 204)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 16)
        Me.Label18.TabIndex = 257
        Me.Label18.Text = "%"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label17.Location = New System.Drawing.Point(391, 205)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 16)
        Me.Label17.TabIndex = 224
        Me.Label17.Text = "%"
        '
        'txtTotalTest
        '
        Me.txtTotalTest.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotalTest.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalTest.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalTest.Location = New System.Drawing.Point(172, 202)
        Me.txtTotalTest.Name = "txtTotalTest"
        Me.txtTotalTest.ReadOnly = True
        Me.txtTotalTest.Size = New System.Drawing.Size(55, 21)
        Me.txtTotalTest.TabIndex = 256
        '
        'txtTotalTestAchieved
        '
        Me.txtTotalTestAchieved.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotalTestAchieved.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalTestAchieved.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.txtTotalTestAchieved.Location = New System.Drawing.Point(232, 202)
        Me.txtTotalTestAchieved.Name = "txtTotalTestAchieved"
        Me.txtTotalTestAchieved.ReadOnly = True
        Me.txtTotalTestAchieved.Size = New System.Drawing.Size(55, 21)
        Me.txtTotalTestAchieved.TabIndex = 256
        '
        'cmbAchieved_4
        '
        Me.cmbAchieved_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAchieved_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAchieved_4.FormattingEnabled = True
        Me.cmbAchieved_4.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAchieved_4.Location = New System.Drawing.Point(232, 166)
        Me.cmbAchieved_4.Name = "cmbAchieved_4"
        Me.cmbAchieved_4.Size = New System.Drawing.Size(55, 21)
        Me.cmbAchieved_4.TabIndex = 255
        '
        'cmbAchieved_3
        '
        Me.cmbAchieved_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAchieved_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAchieved_3.FormattingEnabled = True
        Me.cmbAchieved_3.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.cmbAchieved_3.Location = New System.Drawing.Point(232, 120)
        Me.cmbAchieved_3.Name = "cmbAchieved_3"
        Me.cmbAchieved_3.Size = New System.Drawing.Size(55, 21)
        Me.cmbAchieved_3.TabIndex = 253
        '
        'cmbAchieved_2
        '
        Me.cmbAchieved_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAchieved_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAchieved_2.FormattingEnabled = True
        Me.cmbAchieved_2.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAchieved_2.Location = New System.Drawing.Point(232, 74)
        Me.cmbAchieved_2.Name = "cmbAchieved_2"
        Me.cmbAchieved_2.Size = New System.Drawing.Size(55, 21)
        Me.cmbAchieved_2.TabIndex = 251
        '
        'cmbAchieved_1
        '
        Me.cmbAchieved_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAchieved_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAchieved_1.FormattingEnabled = True
        Me.cmbAchieved_1.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.cmbAchieved_1.Location = New System.Drawing.Point(232, 28)
        Me.cmbAchieved_1.Name = "cmbAchieved_1"
        Me.cmbAchieved_1.Size = New System.Drawing.Size(55, 21)
        Me.cmbAchieved_1.TabIndex = 249
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label41.Location = New System.Drawing.Point(229, 7)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 18)
        Me.Label41.TabIndex = 248
        Me.Label41.Text = "Achieved"
        '
        'cmbTestTotal_4
        '
        Me.cmbTestTotal_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTestTotal_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTestTotal_4.FormattingEnabled = True
        Me.cmbTestTotal_4.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbTestTotal_4.Location = New System.Drawing.Point(172, 166)
        Me.cmbTestTotal_4.Name = "cmbTestTotal_4"
        Me.cmbTestTotal_4.Size = New System.Drawing.Size(55, 21)
        Me.cmbTestTotal_4.TabIndex = 247
        Me.cmbTestTotal_4.Text = "20"
        '
        'cmbTestTotal_3
        '
        Me.cmbTestTotal_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTestTotal_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTestTotal_3.FormattingEnabled = True
        Me.cmbTestTotal_3.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbTestTotal_3.Location = New System.Drawing.Point(172, 120)
        Me.cmbTestTotal_3.Name = "cmbTestTotal_3"
        Me.cmbTestTotal_3.Size = New System.Drawing.Size(55, 21)
        Me.cmbTestTotal_3.TabIndex = 245
        Me.cmbTestTotal_3.Text = "30"
        '
        'cmbTestTotal_2
        '
        Me.cmbTestTotal_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTestTotal_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTestTotal_2.FormattingEnabled = True
        Me.cmbTestTotal_2.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbTestTotal_2.Location = New System.Drawing.Point(172, 74)
        Me.cmbTestTotal_2.Name = "cmbTestTotal_2"
        Me.cmbTestTotal_2.Size = New System.Drawing.Size(55, 21)
        Me.cmbTestTotal_2.TabIndex = 243
        Me.cmbTestTotal_2.Text = "20"
        '
        'cmbTestTotal_1
        '
        Me.cmbTestTotal_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTestTotal_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTestTotal_1.FormattingEnabled = True
        Me.cmbTestTotal_1.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbTestTotal_1.Location = New System.Drawing.Point(172, 28)
        Me.cmbTestTotal_1.Name = "cmbTestTotal_1"
        Me.cmbTestTotal_1.Size = New System.Drawing.Size(55, 21)
        Me.cmbTestTotal_1.TabIndex = 241
        Me.cmbTestTotal_1.Text = "30"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Navy
        Me.Label45.Location = New System.Drawing.Point(169, 7)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(62, 18)
        Me.Label45.TabIndex = 240
        Me.Label45.Text = "Test Total"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Lavender
        Me.Panel8.Location = New System.Drawing.Point(-1, 226)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(558, 4)
        Me.Panel8.TabIndex = 236
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Lavender
        Me.Panel7.Location = New System.Drawing.Point(-1, 194)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(411, 4)
        Me.Panel7.TabIndex = 235
        '
        'txtTotalMarks
        '
        Me.txtTotalMarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotalMarks.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalMarks.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.txtTotalMarks.Location = New System.Drawing.Point(352, 202)
        Me.txtTotalMarks.Name = "txtTotalMarks"
        Me.txtTotalMarks.ReadOnly = True
        Me.txtTotalMarks.Size = New System.Drawing.Size(55, 21)
        Me.txtTotalMarks.TabIndex = 234
        '
        'txtTotalLimit
        '
        Me.txtTotalLimit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotalLimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalLimit.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtTotalLimit.Location = New System.Drawing.Point(291, 202)
        Me.txtTotalLimit.Name = "txtTotalLimit"
        Me.txtTotalLimit.ReadOnly = True
        Me.txtTotalLimit.Size = New System.Drawing.Size(55, 21)
        Me.txtTotalLimit.TabIndex = 233
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label24.Location = New System.Drawing.Point(117, 205)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 14)
        Me.Label24.TabIndex = 232
        Me.Label24.Text = "Totals"
        '
        'cmbMarks4
        '
        Me.cmbMarks4.Enabled = False
        Me.cmbMarks4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMarks4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMarks4.FormattingEnabled = True
        Me.cmbMarks4.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbMarks4.Location = New System.Drawing.Point(351, 167)
        Me.cmbMarks4.Name = "cmbMarks4"
        Me.cmbMarks4.Size = New System.Drawing.Size(55, 21)
        Me.cmbMarks4.TabIndex = 231
        '
        'cmbMarks3
        '
        Me.cmbMarks3.Enabled = False
        Me.cmbMarks3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMarks3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMarks3.FormattingEnabled = True
        Me.cmbMarks3.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.cmbMarks3.Location = New System.Drawing.Point(351, 121)
        Me.cmbMarks3.Name = "cmbMarks3"
        Me.cmbMarks3.Size = New System.Drawing.Size(55, 21)
        Me.cmbMarks3.TabIndex = 229
        '
        'cmbMarks2
        '
        Me.cmbMarks2.Enabled = False
        Me.cmbMarks2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMarks2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMarks2.FormattingEnabled = True
        Me.cmbMarks2.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbMarks2.Location = New System.Drawing.Point(351, 75)
        Me.cmbMarks2.Name = "cmbMarks2"
        Me.cmbMarks2.Size = New System.Drawing.Size(55, 21)
        Me.cmbMarks2.TabIndex = 227
        '
        'cmbMarks1
        '
        Me.cmbMarks1.Enabled = False
        Me.cmbMarks1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMarks1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMarks1.FormattingEnabled = True
        Me.cmbMarks1.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.cmbMarks1.Location = New System.Drawing.Point(351, 29)
        Me.cmbMarks1.Name = "cmbMarks1"
        Me.cmbMarks1.Size = New System.Drawing.Size(55, 21)
        Me.cmbMarks1.TabIndex = 225
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label23.Location = New System.Drawing.Point(348, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 18)
        Me.Label23.TabIndex = 224
        Me.Label23.Text = "Marks"
        '
        'cmbL4
        '
        Me.cmbL4.Enabled = False
        Me.cmbL4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL4.FormattingEnabled = True
        Me.cmbL4.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL4.Location = New System.Drawing.Point(291, 167)
        Me.cmbL4.Name = "cmbL4"
        Me.cmbL4.Size = New System.Drawing.Size(55, 21)
        Me.cmbL4.TabIndex = 223
        Me.cmbL4.Text = "20"
        '
        'cmbL3
        '
        Me.cmbL3.Enabled = False
        Me.cmbL3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL3.FormattingEnabled = True
        Me.cmbL3.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL3.Location = New System.Drawing.Point(291, 121)
        Me.cmbL3.Name = "cmbL3"
        Me.cmbL3.Size = New System.Drawing.Size(55, 21)
        Me.cmbL3.TabIndex = 221
        Me.cmbL3.Text = "30"
        '
        'cmbL2
        '
        Me.cmbL2.Enabled = False
        Me.cmbL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL2.FormattingEnabled = True
        Me.cmbL2.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL2.Location = New System.Drawing.Point(291, 75)
        Me.cmbL2.Name = "cmbL2"
        Me.cmbL2.Size = New System.Drawing.Size(55, 21)
        Me.cmbL2.TabIndex = 219
        Me.cmbL2.Text = "20"
        '
        'cmbL1
        '
        Me.cmbL1.Enabled = False
        Me.cmbL1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL1.FormattingEnabled = True
        Me.cmbL1.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL1.Location = New System.Drawing.Point(291, 29)
        Me.cmbL1.Name = "cmbL1"
        Me.cmbL1.Size = New System.Drawing.Size(55, 21)
        Me.cmbL1.TabIndex = 217
        Me.cmbL1.Text = "30"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label16.Location = New System.Drawing.Point(288, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 18)
        Me.Label16.TabIndex = 216
        Me.Label16.Text = "Limit"
        '
        'txt_sba_label_4
        '
        Me.txt_sba_label_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_4.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_4.Location = New System.Drawing.Point(9, 170)
        Me.txt_sba_label_4.Name = "txt_sba_label_4"
        Me.txt_sba_label_4.ReadOnly = True
        Me.txt_sba_label_4.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_4.TabIndex = 7
        Me.txt_sba_label_4.Text = "Project Home Work  (20%)"
        '
        'txt_sba_label_3
        '
        Me.txt_sba_label_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_3.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_3.Location = New System.Drawing.Point(9, 126)
        Me.txt_sba_label_3.Name = "txt_sba_label_3"
        Me.txt_sba_label_3.ReadOnly = True
        Me.txt_sba_label_3.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_3.TabIndex = 6
        Me.txt_sba_label_3.Text = "Individual Class Test (30%)"
        '
        'txt_sba_label_2
        '
        Me.txt_sba_label_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_2.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_2.Location = New System.Drawing.Point(9, 78)
        Me.txt_sba_label_2.Name = "txt_sba_label_2"
        Me.txt_sba_label_2.ReadOnly = True
        Me.txt_sba_label_2.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_2.TabIndex = 5
        Me.txt_sba_label_2.Text = "Group Exercise (20%)"
        '
        'txt_sba_label_1
        '
        Me.txt_sba_label_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_1.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_1.Location = New System.Drawing.Point(9, 32)
        Me.txt_sba_label_1.Name = "txt_sba_label_1"
        Me.txt_sba_label_1.ReadOnly = True
        Me.txt_sba_label_1.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_1.TabIndex = 4
        Me.txt_sba_label_1.Text = "Individual Class Test (30%)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label14.Location = New System.Drawing.Point(6, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 14)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "SBA Group 4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label15.Location = New System.Drawing.Point(6, 103)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 14)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "SBA Group 3"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label13.Location = New System.Drawing.Point(6, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 14)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "SBA Group 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label7.Location = New System.Drawing.Point(6, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "SBA Group 1"
        '
        'chkIsSBA
        '
        Me.chkIsSBA.AutoSize = True
        Me.chkIsSBA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIsSBA.Enabled = False
        Me.chkIsSBA.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsSBA.ForeColor = System.Drawing.Color.Olive
        Me.chkIsSBA.Location = New System.Drawing.Point(273, 86)
        Me.chkIsSBA.Name = "chkIsSBA"
        Me.chkIsSBA.Size = New System.Drawing.Size(285, 18)
        Me.chkIsSBA.TabIndex = 184
        Me.chkIsSBA.Text = "School Based Assessment (SBA) Enabled"
        Me.chkIsSBA.UseVisualStyleBackColor = True
        '
        'lblSubjectCode
        '
        Me.lblSubjectCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubjectCode.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjectCode.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.lblSubjectCode.Location = New System.Drawing.Point(211, 39)
        Me.lblSubjectCode.Name = "lblSubjectCode"
        Me.lblSubjectCode.Size = New System.Drawing.Size(90, 21)
        Me.lblSubjectCode.TabIndex = 183
        Me.lblSubjectCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSelectSubj
        '
        Me.cmbSelectSubj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectSubj.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectSubj.FormattingEnabled = True
        Me.cmbSelectSubj.Location = New System.Drawing.Point(3, 60)
        Me.cmbSelectSubj.Name = "cmbSelectSubj"
        Me.cmbSelectSubj.Size = New System.Drawing.Size(555, 22)
        Me.cmbSelectSubj.TabIndex = 181
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(0, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 16)
        Me.Label12.TabIndex = 182
        Me.Label12.Text = "CLASS SUBJECT"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(-1, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(920, 430)
        Me.Panel2.TabIndex = 173
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LightYellow
        Me.Panel10.Controls.Add(Me.txtSubjectTeacher)
        Me.Panel10.Controls.Add(Me.Label33)
        Me.Panel10.Controls.Add(Me.txtClassTeacher)
        Me.Panel10.Controls.Add(Me.Label32)
        Me.Panel10.Location = New System.Drawing.Point(5, 295)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(346, 62)
        Me.Panel10.TabIndex = 191
        '
        'txtSubjectTeacher
        '
        Me.txtSubjectTeacher.BackColor = System.Drawing.Color.LightYellow
        Me.txtSubjectTeacher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubjectTeacher.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectTeacher.ForeColor = System.Drawing.Color.Maroon
        Me.txtSubjectTeacher.Location = New System.Drawing.Point(177, 34)
        Me.txtSubjectTeacher.Multiline = True
        Me.txtSubjectTeacher.Name = "txtSubjectTeacher"
        Me.txtSubjectTeacher.Size = New System.Drawing.Size(161, 20)
        Me.txtSubjectTeacher.TabIndex = 8
        Me.txtSubjectTeacher.Text = "- Class Teacher -"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label33.Location = New System.Drawing.Point(174, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(114, 14)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Subject Teacher"
        '
        'txtClassTeacher
        '
        Me.txtClassTeacher.BackColor = System.Drawing.Color.LightYellow
        Me.txtClassTeacher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtClassTeacher.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClassTeacher.ForeColor = System.Drawing.Color.Maroon
        Me.txtClassTeacher.Location = New System.Drawing.Point(8, 34)
        Me.txtClassTeacher.Multiline = True
        Me.txtClassTeacher.Name = "txtClassTeacher"
        Me.txtClassTeacher.Size = New System.Drawing.Size(161, 20)
        Me.txtClassTeacher.TabIndex = 6
        Me.txtClassTeacher.Text = "Class Teacher Name"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label32.Location = New System.Drawing.Point(5, 13)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(99, 14)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Class Teacher"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Linen
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.txtTerm)
        Me.Panel5.Controls.Add(Me.dateNextTerm)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.txtClass)
        Me.Panel5.Controls.Add(Me.cmbAY)
        Me.Panel5.Controls.Add(Me.txtDemotionClass)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.txtPromotionClass)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.txtExpectedAttendance)
        Me.Panel5.Controls.Add(Me.cmbClassCode)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.txtNoSubjects)
        Me.Panel5.Location = New System.Drawing.Point(5, 76)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(346, 217)
        Me.Panel5.TabIndex = 190
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Menu
        Me.Panel4.Controls.Add(Me.cmdStudent)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.cmdLookupStudent)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.txtEnrolledNo)
        Me.Panel4.Controls.Add(Me.cmbStudent)
        Me.Panel4.Location = New System.Drawing.Point(353, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(562, 66)
        Me.Panel4.TabIndex = 189
        '
        'cmdStudent
        '
        Me.cmdStudent.BackColor = System.Drawing.Color.White
        Me.cmdStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdStudent.Image = CType(resources.GetObject("cmdStudent.Image"), System.Drawing.Image)
        Me.cmdStudent.Location = New System.Drawing.Point(6, 6)
        Me.cmdStudent.Name = "cmdStudent"
        Me.cmdStudent.Size = New System.Drawing.Size(82, 55)
        Me.cmdStudent.TabIndex = 26
        Me.ToolTipAss.SetToolTip(Me.cmdStudent, "Click for Student's Details")
        Me.cmdStudent.UseVisualStyleBackColor = False
        '
        'cmdLookupStudent
        '
        Me.cmdLookupStudent.BackColor = System.Drawing.Color.White
        Me.cmdLookupStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupStudent.Image = CType(resources.GetObject("cmdLookupStudent.Image"), System.Drawing.Image)
        Me.cmdLookupStudent.Location = New System.Drawing.Point(304, 8)
        Me.cmdLookupStudent.Name = "cmdLookupStudent"
        Me.cmdLookupStudent.Size = New System.Drawing.Size(22, 21)
        Me.cmdLookupStudent.TabIndex = 4
        Me.ToolTipAss.SetToolTip(Me.cmdLookupStudent, "Search for Student")
        Me.cmdLookupStudent.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.cmdLookupTerm)
        Me.Panel3.Controls.Add(Me.cmbTermCode)
        Me.Panel3.Location = New System.Drawing.Point(5, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(346, 66)
        Me.Panel3.TabIndex = 188
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.White
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Image = CType(resources.GetObject("cmdLookupTerm.Image"), System.Drawing.Image)
        Me.cmdLookupTerm.Location = New System.Drawing.Point(227, 31)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(25, 21)
        Me.cmdLookupTerm.TabIndex = 1
        Me.ToolTipAss.SetToolTip(Me.cmdLookupTerm, "Search for Class Term")
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel6.Controls.Add(Me.Label71)
        Me.Panel6.Controls.Add(Me.Label70)
        Me.Panel6.Controls.Add(Me.timeCreated)
        Me.Panel6.Controls.Add(Me.txtUserID)
        Me.Panel6.Controls.Add(Me.dateCreated)
        Me.Panel6.Location = New System.Drawing.Point(5, 359)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(346, 63)
        Me.Panel6.TabIndex = 179
        '
        'cmdeSign
        '
        Me.cmdeSign.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdeSign.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdeSign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdeSign.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdeSign.ForeColor = System.Drawing.Color.Teal
        Me.cmdeSign.Location = New System.Drawing.Point(161, 465)
        Me.cmdeSign.Name = "cmdeSign"
        Me.cmdeSign.Size = New System.Drawing.Size(50, 24)
        Me.cmdeSign.TabIndex = 177
        Me.cmdeSign.Text = "&eSign"
        Me.ToolTipAss.SetToolTip(Me.cmdeSign, "Manage Electronic Signatures")
        Me.cmdeSign.UseVisualStyleBackColor = False
        '
        'cmdSubjTeacher
        '
        Me.cmdSubjTeacher.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSubjTeacher.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSubjTeacher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubjTeacher.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubjTeacher.ForeColor = System.Drawing.Color.Teal
        Me.cmdSubjTeacher.Location = New System.Drawing.Point(78, 465)
        Me.cmdSubjTeacher.Name = "cmdSubjTeacher"
        Me.cmdSubjTeacher.Size = New System.Drawing.Size(83, 24)
        Me.cmdSubjTeacher.TabIndex = 179
        Me.cmdSubjTeacher.Text = "subj&Teacher"
        Me.ToolTipAss.SetToolTip(Me.cmdSubjTeacher, "Assign Subject Teachers")
        Me.cmdSubjTeacher.UseVisualStyleBackColor = False
        '
        'cmdExaminers
        '
        Me.cmdExaminers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExaminers.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExaminers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExaminers.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExaminers.ForeColor = System.Drawing.Color.Teal
        Me.cmdExaminers.Location = New System.Drawing.Point(4, 465)
        Me.cmdExaminers.Name = "cmdExaminers"
        Me.cmdExaminers.Size = New System.Drawing.Size(74, 24)
        Me.cmdExaminers.TabIndex = 192
        Me.cmdExaminers.Text = "&Examiners"
        Me.ToolTipAss.SetToolTip(Me.cmdExaminers, "Class Term Examiners")
        Me.cmdExaminers.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(111, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(216, 18)
        Me.Label40.TabIndex = 176
        Me.Label40.Text = "SCHOOL BASED ASSESSMENT (SBA)"
        Me.ToolTipAss.SetToolTip(Me.Label40, "Minimize and show desktop")
        '
        'picMinimizeForm
        '
        Me.picMinimizeForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picMinimizeForm.Image = CType(resources.GetObject("picMinimizeForm.Image"), System.Drawing.Image)
        Me.picMinimizeForm.Location = New System.Drawing.Point(777, 3)
        Me.picMinimizeForm.Name = "picMinimizeForm"
        Me.picMinimizeForm.Size = New System.Drawing.Size(37, 34)
        Me.picMinimizeForm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimizeForm.TabIndex = 215
        Me.picMinimizeForm.TabStop = False
        Me.picMinimizeForm.Tag = ""
        Me.ToolTipAss.SetToolTip(Me.picMinimizeForm, "Minimize and show desktop")
        '
        'cmdImportSBA
        '
        Me.cmdImportSBA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImportSBA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdImportSBA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImportSBA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImportSBA.ForeColor = System.Drawing.Color.Teal
        Me.cmdImportSBA.Image = CType(resources.GetObject("cmdImportSBA.Image"), System.Drawing.Image)
        Me.cmdImportSBA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdImportSBA.Location = New System.Drawing.Point(660, 465)
        Me.cmdImportSBA.Name = "cmdImportSBA"
        Me.cmdImportSBA.Size = New System.Drawing.Size(93, 24)
        Me.cmdImportSBA.TabIndex = 195
        Me.cmdImportSBA.Text = "&impScores"
        Me.cmdImportSBA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipAss.SetToolTip(Me.cmdImportSBA, "Import Scores")
        Me.cmdImportSBA.UseVisualStyleBackColor = False
        '
        'panel_all
        '
        Me.panel_all.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_all.BackColor = System.Drawing.Color.SteelBlue
        Me.panel_all.Controls.Add(Me.cmdImportSBA)
        Me.panel_all.Controls.Add(Me.picStudent)
        Me.panel_all.Controls.Add(Me.PictureBox8)
        Me.panel_all.Controls.Add(Me.PictureBox1)
        Me.panel_all.Controls.Add(Me.picAdministration)
        Me.panel_all.Controls.Add(Me.cmdExaminers)
        Me.panel_all.Controls.Add(Me.cmdSubjTeacher)
        Me.panel_all.Controls.Add(Me.cmdeSign)
        Me.panel_all.Controls.Add(Me.Label40)
        Me.panel_all.Controls.Add(Me.Panel2)
        Me.panel_all.Controls.Add(Me.cmdNext)
        Me.panel_all.Controls.Add(Me.cmdBack)
        Me.panel_all.Controls.Add(Me.cmdClose)
        Me.panel_all.Controls.Add(Me.cmdDelete)
        Me.panel_all.Controls.Add(Me.cmdSave)
        Me.panel_all.Controls.Add(Me.Label1)
        Me.panel_all.Location = New System.Drawing.Point(0, 5)
        Me.panel_all.Name = "panel_all"
        Me.panel_all.Size = New System.Drawing.Size(918, 492)
        Me.panel_all.TabIndex = 192
        '
        'picStudent
        '
        Me.picStudent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStudent.Location = New System.Drawing.Point(828, 11)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(77, 92)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 0
        Me.picStudent.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(831, 7)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(78, 93)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 187
        Me.PictureBox8.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(835, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(78, 93)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 193
        Me.PictureBox1.TabStop = False
        '
        'picAdministration
        '
        Me.picAdministration.BackColor = System.Drawing.Color.LightSteelBlue
        Me.picAdministration.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAdministration.Image = CType(resources.GetObject("picAdministration.Image"), System.Drawing.Image)
        Me.picAdministration.Location = New System.Drawing.Point(18, 10)
        Me.picAdministration.Name = "picAdministration"
        Me.picAdministration.Size = New System.Drawing.Size(78, 80)
        Me.picAdministration.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAdministration.TabIndex = 41
        Me.picAdministration.TabStop = False
        '
        'frmAssesssmentSBA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(919, 502)
        Me.ControlBox = False
        Me.Controls.Add(Me.picMinimizeForm)
        Me.Controls.Add(Me.panel_all)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAssesssmentSBA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panel_SBA.ResumeLayout(False)
        Me.panel_SBA.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_all.ResumeLayout(False)
        Me.panel_all.PerformLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAdministration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
