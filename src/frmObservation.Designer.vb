Partial Class frmObservation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmObservation))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lblNoAssessment = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.lblStudentInfo = New System.Windows.Forms.Label
        Me.timeCreated = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtClass = New System.Windows.Forms.TextBox
        Me.txtTerm = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.dateNextTerm = New System.Windows.Forms.DateTimePicker
        Me.cmdStudentName = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbAY = New System.Windows.Forms.ComboBox
        Me.txtDemotionClass = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPromotionClass = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdLookupStudent = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtExpectedAttendance = New System.Windows.Forms.TextBox
        Me.cmbClassCode = New System.Windows.Forms.ComboBox
        Me.txtEnrolledNo = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtNoSubjects = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdLookupTerm = New System.Windows.Forms.Button
        Me.cmbTermCode = New System.Windows.Forms.ComboBox
        Me.txtNoStudents = New System.Windows.Forms.TextBox
        Me.cmbStudent = New System.Windows.Forms.ComboBox
        Me.dateCreated = New System.Windows.Forms.DateTimePicker
        Me.cmbAttendance = New System.Windows.Forms.ComboBox
        Me.cmbNextClass = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdOpenHeadMasterRemark = New System.Windows.Forms.Button
        Me.cmdOpenTeacherRemark = New System.Windows.Forms.Button
        Me.txtHeadmasterRemarks = New System.Windows.Forms.ComboBox
        Me.txtTeacherRemarks = New System.Windows.Forms.ComboBox
        Me.cmdLookupSubjectInterest = New System.Windows.Forms.Button
        Me.cmdLookupConduct = New System.Windows.Forms.Button
        Me.cmdLookupAttitude = New System.Windows.Forms.Button
        Me.cmbInterest = New System.Windows.Forms.ComboBox
        Me.cmbAttitude = New System.Windows.Forms.ComboBox
        Me.cmbConduct = New System.Windows.Forms.ComboBox
        Me.cmbPromoted = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblAttendance = New System.Windows.Forms.Label
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.LovConnection = New System.Data.OleDb.OleDbConnection
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.LovCommand = New System.Data.OleDb.OleDbCommand
        Me.LovDataSet = New System.Data.DataSet
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.bgWorker = New System.ComponentModel.BackgroundWorker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.cmdSelectGrade = New System.Windows.Forms.Button
        Me.txtObs = New System.Windows.Forms.TextBox
        Me.lblGrade = New System.Windows.Forms.Label
        Me.cmdGrade = New System.Windows.Forms.Button
        Me.dgviewer = New System.Windows.Forms.DataGridView
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbGrade = New System.Windows.Forms.ComboBox
        Me.lblSubjectCode = New System.Windows.Forms.Label
        Me.cmbSelectSubj = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmdSetting = New System.Windows.Forms.Button
        Me.cmdLocation = New System.Windows.Forms.Button
        Me.cmdPrediction = New System.Windows.Forms.Button
        Me.cmdSpecial = New System.Windows.Forms.Button
        Me.cmdObservation = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtClassroomSetting = New System.Windows.Forms.TextBox
        Me.txtObservation = New System.Windows.Forms.TextBox
        Me.txtPrediction = New System.Windows.Forms.TextBox
        Me.txtSpecial = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.timeObs = New System.Windows.Forms.DateTimePicker
        Me.txtLocation = New System.Windows.Forms.TextBox
        Me.dateObs = New System.Windows.Forms.DateTimePicker
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdStudent = New System.Windows.Forms.Button
        Me.cmdTerm = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ToolTipAss = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdeSign = New System.Windows.Forms.Button
        Me.cmdSubjTeacher = New System.Windows.Forms.Button
        Me.cmdSubjObs = New System.Windows.Forms.Button
        Me.cmdAchievement = New System.Windows.Forms.Button
        Me.picMinimizeForm = New System.Windows.Forms.PictureBox
        Me.cmdAutorize = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmbAchievement = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.picStudent = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.panel_all = New System.Windows.Forms.Panel
        Me.myProgressBar = New System.Windows.Forms.ProgressBar
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_all.SuspendLayout()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNoAssessment
        '
        Me.lblNoAssessment.AutoSize = True
        Me.lblNoAssessment.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssessment.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblNoAssessment.Location = New System.Drawing.Point(2, 65)
        Me.lblNoAssessment.Name = "lblNoAssessment"
        Me.lblNoAssessment.Size = New System.Drawing.Size(109, 18)
        Me.lblNoAssessment.TabIndex = 48
        Me.lblNoAssessment.Text = "Student Asssessed"
        Me.lblNoAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label71.Location = New System.Drawing.Point(11, 17)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(46, 13)
        Me.Label71.TabIndex = 46
        Me.Label71.Text = "Created"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label70.Location = New System.Drawing.Point(28, 39)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(29, 13)
        Me.Label70.TabIndex = 45
        Me.Label70.Text = "User"
        '
        'lblStudentInfo
        '
        Me.lblStudentInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblStudentInfo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStudentInfo.ForeColor = System.Drawing.Color.Teal
        Me.lblStudentInfo.Location = New System.Drawing.Point(453, 7)
        Me.lblStudentInfo.Name = "lblStudentInfo"
        Me.lblStudentInfo.Size = New System.Drawing.Size(344, 84)
        Me.lblStudentInfo.TabIndex = 143
        Me.lblStudentInfo.Text = "Student Details"
        Me.lblStudentInfo.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'timeCreated
        '
        Me.timeCreated.CustomFormat = "H:mm:ss"
        Me.timeCreated.Enabled = False
        Me.timeCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.timeCreated.Location = New System.Drawing.Point(148, 13)
        Me.timeCreated.Name = "timeCreated"
        Me.timeCreated.Size = New System.Drawing.Size(69, 21)
        Me.timeCreated.TabIndex = 44
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label13.Location = New System.Drawing.Point(366, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 16)
        Me.Label13.TabIndex = 170
        Me.Label13.Text = "CURRENT"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtClass
        '
        Me.txtClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClass.Location = New System.Drawing.Point(451, 10)
        Me.txtClass.Name = "txtClass"
        Me.txtClass.ReadOnly = True
        Me.txtClass.Size = New System.Drawing.Size(161, 20)
        Me.txtClass.TabIndex = 145
        '
        'txtTerm
        '
        Me.txtTerm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerm.Location = New System.Drawing.Point(645, 10)
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.ReadOnly = True
        Me.txtTerm.Size = New System.Drawing.Size(63, 20)
        Me.txtTerm.TabIndex = 144
        Me.txtTerm.Text = "Three"
        Me.ToolTipAss.SetToolTip(Me.txtTerm, "Click to see full Term")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(612, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "Term"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(416, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 16)
        Me.Label9.TabIndex = 142
        Me.Label9.Text = "Class"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(708, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 16)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Next Term"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dateNextTerm
        '
        Me.dateNextTerm.CustomFormat = "dd-MMM-yyyy"
        Me.dateNextTerm.Enabled = False
        Me.dateNextTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateNextTerm.Location = New System.Drawing.Point(771, 10)
        Me.dateNextTerm.Name = "dateNextTerm"
        Me.dateNextTerm.Size = New System.Drawing.Size(101, 20)
        Me.dateNextTerm.TabIndex = 10
        '
        'cmdStudentName
        '
        Me.cmdStudentName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdStudentName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudentName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStudentName.ForeColor = System.Drawing.Color.Navy
        Me.cmdStudentName.Location = New System.Drawing.Point(6, 6)
        Me.cmdStudentName.Name = "cmdStudentName"
        Me.cmdStudentName.Size = New System.Drawing.Size(872, 29)
        Me.cmdStudentName.TabIndex = 141
        Me.cmdStudentName.Text = "Subject Marks Details"
        Me.cmdStudentName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStudentName.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(242, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Aca Year"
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
        Me.cmbAY.Location = New System.Drawing.Point(215, 33)
        Me.cmbAY.Name = "cmbAY"
        Me.cmbAY.Size = New System.Drawing.Size(78, 21)
        Me.cmbAY.TabIndex = 27
        '
        'txtDemotionClass
        '
        Me.txtDemotionClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDemotionClass.ForeColor = System.Drawing.Color.Maroon
        Me.txtDemotionClass.Location = New System.Drawing.Point(423, 34)
        Me.txtDemotionClass.Name = "txtDemotionClass"
        Me.txtDemotionClass.ReadOnly = True
        Me.txtDemotionClass.Size = New System.Drawing.Size(178, 20)
        Me.txtDemotionClass.TabIndex = 25
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(370, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Demoted"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPromotionClass
        '
        Me.txtPromotionClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPromotionClass.ForeColor = System.Drawing.Color.Maroon
        Me.txtPromotionClass.Location = New System.Drawing.Point(423, 7)
        Me.txtPromotionClass.Name = "txtPromotionClass"
        Me.txtPromotionClass.ReadOnly = True
        Me.txtPromotionClass.Size = New System.Drawing.Size(178, 20)
        Me.txtPromotionClass.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(368, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Promoted"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(663, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Student"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(63, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Term"
        '
        'cmdLookupStudent
        '
        Me.cmdLookupStudent.BackColor = System.Drawing.Color.White
        Me.cmdLookupStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupStudent.Image = CType(resources.GetObject("cmdLookupStudent.Image"), System.Drawing.Image)
        Me.cmdLookupStudent.Location = New System.Drawing.Point(853, 6)
        Me.cmdLookupStudent.Name = "cmdLookupStudent"
        Me.cmdLookupStudent.Size = New System.Drawing.Size(25, 21)
        Me.cmdLookupStudent.TabIndex = 4
        Me.ToolTipAss.SetToolTip(Me.cmdLookupStudent, "Search for Student")
        Me.cmdLookupStudent.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(661, 38)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(54, 13)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Enroll ID"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(63, 38)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(36, 13)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Class"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(332, 38)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Days"
        '
        'txtExpectedAttendance
        '
        Me.txtExpectedAttendance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtExpectedAttendance.Location = New System.Drawing.Point(294, 34)
        Me.txtExpectedAttendance.Name = "txtExpectedAttendance"
        Me.txtExpectedAttendance.ReadOnly = True
        Me.txtExpectedAttendance.Size = New System.Drawing.Size(73, 20)
        Me.txtExpectedAttendance.TabIndex = 13
        '
        'cmbClassCode
        '
        Me.cmbClassCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClassCode.Enabled = False
        Me.cmbClassCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClassCode.FormattingEnabled = True
        Me.cmbClassCode.Location = New System.Drawing.Point(104, 33)
        Me.cmbClassCode.Name = "cmbClassCode"
        Me.cmbClassCode.Size = New System.Drawing.Size(108, 21)
        Me.cmbClassCode.TabIndex = 6
        '
        'txtEnrolledNo
        '
        Me.txtEnrolledNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtEnrolledNo.Location = New System.Drawing.Point(718, 34)
        Me.txtEnrolledNo.Name = "txtEnrolledNo"
        Me.txtEnrolledNo.ReadOnly = True
        Me.txtEnrolledNo.Size = New System.Drawing.Size(80, 20)
        Me.txtEnrolledNo.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Lavender
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(825, 38)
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
        Me.Label2.Location = New System.Drawing.Point(315, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Subjects"
        '
        'txtNoSubjects
        '
        Me.txtNoSubjects.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtNoSubjects.ForeColor = System.Drawing.Color.Maroon
        Me.txtNoSubjects.Location = New System.Drawing.Point(294, 7)
        Me.txtNoSubjects.Name = "txtNoSubjects"
        Me.txtNoSubjects.ReadOnly = True
        Me.txtNoSubjects.Size = New System.Drawing.Size(73, 20)
        Me.txtNoSubjects.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Term"
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.White
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Image = CType(resources.GetObject("cmdLookupTerm.Image"), System.Drawing.Image)
        Me.cmdLookupTerm.Location = New System.Drawing.Point(215, 6)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(25, 21)
        Me.cmdLookupTerm.TabIndex = 1
        Me.ToolTipAss.SetToolTip(Me.cmdLookupTerm, "Search for Class Term")
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(104, 6)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(108, 21)
        Me.cmbTermCode.TabIndex = 0
        '
        'txtNoStudents
        '
        Me.txtNoStudents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtNoStudents.ForeColor = System.Drawing.Color.Maroon
        Me.txtNoStudents.Location = New System.Drawing.Point(799, 34)
        Me.txtNoStudents.Name = "txtNoStudents"
        Me.txtNoStudents.ReadOnly = True
        Me.txtNoStudents.Size = New System.Drawing.Size(79, 20)
        Me.txtNoStudents.TabIndex = 5
        '
        'cmbStudent
        '
        Me.cmbStudent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStudent.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cmbStudent.FormattingEnabled = True
        Me.cmbStudent.Location = New System.Drawing.Point(718, 6)
        Me.cmbStudent.Name = "cmbStudent"
        Me.cmbStudent.Size = New System.Drawing.Size(134, 21)
        Me.cmbStudent.TabIndex = 3
        '
        'dateCreated
        '
        Me.dateCreated.CustomFormat = "dd-MMM-yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(57, 13)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(90, 21)
        Me.dateCreated.TabIndex = 43
        '
        'cmbAttendance
        '
        Me.cmbAttendance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttendance.FormattingEnabled = True
        Me.cmbAttendance.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90"})
        Me.cmbAttendance.Location = New System.Drawing.Point(762, 22)
        Me.cmbAttendance.Name = "cmbAttendance"
        Me.cmbAttendance.Size = New System.Drawing.Size(114, 21)
        Me.cmbAttendance.TabIndex = 2
        '
        'cmbNextClass
        '
        Me.cmbNextClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNextClass.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNextClass.FormattingEnabled = True
        Me.cmbNextClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbNextClass.Location = New System.Drawing.Point(230, 60)
        Me.cmbNextClass.Name = "cmbNextClass"
        Me.cmbNextClass.Size = New System.Drawing.Size(204, 21)
        Me.cmbNextClass.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(228, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Next Class"
        '
        'cmdOpenHeadMasterRemark
        '
        Me.cmdOpenHeadMasterRemark.BackColor = System.Drawing.Color.White
        Me.cmdOpenHeadMasterRemark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOpenHeadMasterRemark.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpenHeadMasterRemark.ForeColor = System.Drawing.Color.Teal
        Me.cmdOpenHeadMasterRemark.Image = CType(resources.GetObject("cmdOpenHeadMasterRemark.Image"), System.Drawing.Image)
        Me.cmdOpenHeadMasterRemark.Location = New System.Drawing.Point(737, 60)
        Me.cmdOpenHeadMasterRemark.Name = "cmdOpenHeadMasterRemark"
        Me.cmdOpenHeadMasterRemark.Size = New System.Drawing.Size(21, 20)
        Me.cmdOpenHeadMasterRemark.TabIndex = 14
        Me.cmdOpenHeadMasterRemark.UseVisualStyleBackColor = False
        '
        'cmdOpenTeacherRemark
        '
        Me.cmdOpenTeacherRemark.BackColor = System.Drawing.Color.White
        Me.cmdOpenTeacherRemark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOpenTeacherRemark.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpenTeacherRemark.ForeColor = System.Drawing.Color.Teal
        Me.cmdOpenTeacherRemark.Image = CType(resources.GetObject("cmdOpenTeacherRemark.Image"), System.Drawing.Image)
        Me.cmdOpenTeacherRemark.Location = New System.Drawing.Point(737, 22)
        Me.cmdOpenTeacherRemark.Name = "cmdOpenTeacherRemark"
        Me.cmdOpenTeacherRemark.Size = New System.Drawing.Size(21, 20)
        Me.cmdOpenTeacherRemark.TabIndex = 12
        Me.cmdOpenTeacherRemark.UseVisualStyleBackColor = False
        '
        'txtHeadmasterRemarks
        '
        Me.txtHeadmasterRemarks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtHeadmasterRemarks.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeadmasterRemarks.FormattingEnabled = True
        Me.txtHeadmasterRemarks.Location = New System.Drawing.Point(459, 60)
        Me.txtHeadmasterRemarks.Name = "txtHeadmasterRemarks"
        Me.txtHeadmasterRemarks.Size = New System.Drawing.Size(274, 21)
        Me.txtHeadmasterRemarks.TabIndex = 13
        '
        'txtTeacherRemarks
        '
        Me.txtTeacherRemarks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtTeacherRemarks.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeacherRemarks.FormattingEnabled = True
        Me.txtTeacherRemarks.Location = New System.Drawing.Point(459, 22)
        Me.txtTeacherRemarks.Name = "txtTeacherRemarks"
        Me.txtTeacherRemarks.Size = New System.Drawing.Size(274, 21)
        Me.txtTeacherRemarks.TabIndex = 11
        '
        'cmdLookupSubjectInterest
        '
        Me.cmdLookupSubjectInterest.BackColor = System.Drawing.Color.White
        Me.cmdLookupSubjectInterest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupSubjectInterest.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupSubjectInterest.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupSubjectInterest.Image = CType(resources.GetObject("cmdLookupSubjectInterest.Image"), System.Drawing.Image)
        Me.cmdLookupSubjectInterest.Location = New System.Drawing.Point(435, 22)
        Me.cmdLookupSubjectInterest.Name = "cmdLookupSubjectInterest"
        Me.cmdLookupSubjectInterest.Size = New System.Drawing.Size(21, 20)
        Me.cmdLookupSubjectInterest.TabIndex = 9
        Me.ToolTipAss.SetToolTip(Me.cmdLookupSubjectInterest, "Look up for Student's Interest")
        Me.cmdLookupSubjectInterest.UseVisualStyleBackColor = False
        '
        'cmdLookupConduct
        '
        Me.cmdLookupConduct.BackColor = System.Drawing.Color.White
        Me.cmdLookupConduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupConduct.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupConduct.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupConduct.Image = CType(resources.GetObject("cmdLookupConduct.Image"), System.Drawing.Image)
        Me.cmdLookupConduct.Location = New System.Drawing.Point(206, 22)
        Me.cmdLookupConduct.Name = "cmdLookupConduct"
        Me.cmdLookupConduct.Size = New System.Drawing.Size(21, 20)
        Me.cmdLookupConduct.TabIndex = 5
        Me.ToolTipAss.SetToolTip(Me.cmdLookupConduct, "Look up for Student's Conduct or Enter a different one")
        Me.cmdLookupConduct.UseVisualStyleBackColor = False
        '
        'cmdLookupAttitude
        '
        Me.cmdLookupAttitude.BackColor = System.Drawing.Color.White
        Me.cmdLookupAttitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupAttitude.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupAttitude.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupAttitude.Image = CType(resources.GetObject("cmdLookupAttitude.Image"), System.Drawing.Image)
        Me.cmdLookupAttitude.Location = New System.Drawing.Point(206, 60)
        Me.cmdLookupAttitude.Name = "cmdLookupAttitude"
        Me.cmdLookupAttitude.Size = New System.Drawing.Size(21, 20)
        Me.cmdLookupAttitude.TabIndex = 7
        Me.ToolTipAss.SetToolTip(Me.cmdLookupAttitude, "Look up for Attitude")
        Me.cmdLookupAttitude.UseVisualStyleBackColor = False
        '
        'cmbInterest
        '
        Me.cmbInterest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInterest.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInterest.FormattingEnabled = True
        Me.cmbInterest.Location = New System.Drawing.Point(230, 22)
        Me.cmbInterest.Name = "cmbInterest"
        Me.cmbInterest.Size = New System.Drawing.Size(204, 21)
        Me.cmbInterest.TabIndex = 8
        '
        'cmbAttitude
        '
        Me.cmbAttitude.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttitude.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAttitude.FormattingEnabled = True
        Me.cmbAttitude.Location = New System.Drawing.Point(8, 60)
        Me.cmbAttitude.Name = "cmbAttitude"
        Me.cmbAttitude.Size = New System.Drawing.Size(196, 21)
        Me.cmbAttitude.TabIndex = 6
        '
        'cmbConduct
        '
        Me.cmbConduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConduct.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConduct.FormattingEnabled = True
        Me.cmbConduct.Location = New System.Drawing.Point(8, 22)
        Me.cmbConduct.Name = "cmbConduct"
        Me.cmbConduct.Size = New System.Drawing.Size(196, 21)
        Me.cmbConduct.TabIndex = 4
        '
        'cmbPromoted
        '
        Me.cmbPromoted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPromoted.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPromoted.FormattingEnabled = True
        Me.cmbPromoted.Items.AddRange(New Object() {"", "Promoted", "Repeated", "Demoted", "Pending", "Terminal", "Discretion"})
        Me.cmbPromoted.Location = New System.Drawing.Point(762, 60)
        Me.cmbPromoted.Name = "cmbPromoted"
        Me.cmbPromoted.Size = New System.Drawing.Size(114, 21)
        Me.cmbPromoted.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(456, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(115, 13)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "Headteacher's Remarks"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(457, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(115, 13)
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "Class Teacher's Remarks"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(227, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 13)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "Interest"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(6, 44)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 13)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Attitude"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(5, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(46, 13)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Conduct"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(760, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Decision Made"
        '
        'lblAttendance
        '
        Me.lblAttendance.AutoSize = True
        Me.lblAttendance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttendance.ForeColor = System.Drawing.Color.Maroon
        Me.lblAttendance.Location = New System.Drawing.Point(760, 5)
        Me.lblAttendance.Name = "lblAttendance"
        Me.lblAttendance.Size = New System.Drawing.Size(61, 13)
        Me.lblAttendance.TabIndex = 7
        Me.lblAttendance.Text = "Attendance"
        '
        'txtUserID
        '
        Me.txtUserID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.Location = New System.Drawing.Point(57, 36)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(160, 21)
        Me.txtUserID.TabIndex = 42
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
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(832, 552)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(58, 24)
        Me.cmdClose.TabIndex = 9
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(774, 552)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(58, 24)
        Me.cmdDelete.TabIndex = 8
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(716, 552)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(58, 24)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = False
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
        Me.cmdNext.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.Color.Teal
        Me.cmdNext.Location = New System.Drawing.Point(373, 552)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(58, 24)
        Me.cmdNext.TabIndex = 16
        Me.cmdNext.Text = "Ne&xt |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.Teal
        Me.cmdBack.Location = New System.Drawing.Point(315, 552)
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
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtClass)
        Me.Panel1.Controls.Add(Me.txtTerm)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.dateNextTerm)
        Me.Panel1.Controls.Add(Me.cmdStudentName)
        Me.Panel1.Location = New System.Drawing.Point(6, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(884, 284)
        Me.Panel1.TabIndex = 172
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel8.Controls.Add(Me.cmdSelectGrade)
        Me.Panel8.Controls.Add(Me.txtObs)
        Me.Panel8.Controls.Add(Me.lblGrade)
        Me.Panel8.Controls.Add(Me.cmdGrade)
        Me.Panel8.Controls.Add(Me.dgviewer)
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.cmbGrade)
        Me.Panel8.Controls.Add(Me.lblSubjectCode)
        Me.Panel8.Controls.Add(Me.cmbSelectSubj)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Location = New System.Drawing.Point(412, 41)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(465, 237)
        Me.Panel8.TabIndex = 187
        '
        'cmdSelectGrade
        '
        Me.cmdSelectGrade.BackColor = System.Drawing.Color.White
        Me.cmdSelectGrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSelectGrade.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectGrade.ForeColor = System.Drawing.Color.Teal
        Me.cmdSelectGrade.Image = CType(resources.GetObject("cmdSelectGrade.Image"), System.Drawing.Image)
        Me.cmdSelectGrade.Location = New System.Drawing.Point(365, 24)
        Me.cmdSelectGrade.Name = "cmdSelectGrade"
        Me.cmdSelectGrade.Size = New System.Drawing.Size(21, 21)
        Me.cmdSelectGrade.TabIndex = 187
        Me.ToolTipAss.SetToolTip(Me.cmdSelectGrade, "Select Grade")
        Me.cmdSelectGrade.UseVisualStyleBackColor = False
        '
        'txtObs
        '
        Me.txtObs.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtObs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtObs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.ForeColor = System.Drawing.Color.DarkRed
        Me.txtObs.Location = New System.Drawing.Point(6, 55)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ReadOnly = True
        Me.txtObs.Size = New System.Drawing.Size(452, 14)
        Me.txtObs.TabIndex = 186
        '
        'lblGrade
        '
        Me.lblGrade.BackColor = System.Drawing.Color.White
        Me.lblGrade.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrade.ForeColor = System.Drawing.Color.Maroon
        Me.lblGrade.Location = New System.Drawing.Point(306, 75)
        Me.lblGrade.Name = "lblGrade"
        Me.lblGrade.Size = New System.Drawing.Size(151, 16)
        Me.lblGrade.TabIndex = 185
        Me.lblGrade.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipAss.SetToolTip(Me.lblGrade, "Click to show all Observation Grade Results for this subject")
        '
        'cmdGrade
        '
        Me.cmdGrade.BackColor = System.Drawing.Color.White
        Me.cmdGrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGrade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrade.ForeColor = System.Drawing.Color.Teal
        Me.cmdGrade.Image = CType(resources.GetObject("cmdGrade.Image"), System.Drawing.Image)
        Me.cmdGrade.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGrade.Location = New System.Drawing.Point(387, 7)
        Me.cmdGrade.Name = "cmdGrade"
        Me.cmdGrade.Size = New System.Drawing.Size(72, 38)
        Me.cmdGrade.TabIndex = 180
        Me.cmdGrade.Text = "Ap&ply" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Grade"
        Me.cmdGrade.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipAss.SetToolTip(Me.cmdGrade, "Grade observation")
        Me.cmdGrade.UseVisualStyleBackColor = False
        '
        'dgviewer
        '
        Me.dgviewer.AllowUserToAddRows = False
        Me.dgviewer.AllowUserToDeleteRows = False
        Me.dgviewer.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgviewer.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgviewer.BackgroundColor = System.Drawing.SystemColors.HighlightText
        Me.dgviewer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgviewer.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgviewer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgviewer.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgviewer.GridColor = System.Drawing.SystemColors.HighlightText
        Me.dgviewer.Location = New System.Drawing.Point(6, 73)
        Me.dgviewer.MultiSelect = False
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgviewer.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeadersWidth = 5
        Me.dgviewer.Size = New System.Drawing.Size(453, 157)
        Me.dgviewer.TabIndex = 182
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(303, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 16)
        Me.Label14.TabIndex = 181
        Me.Label14.Text = "Grade"
        '
        'cmbGrade
        '
        Me.cmbGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGrade.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrade.FormattingEnabled = True
        Me.cmbGrade.Items.AddRange(New Object() {"Needs Efforts and Assistance / Attention"})
        Me.cmbGrade.Location = New System.Drawing.Point(306, 24)
        Me.cmbGrade.Name = "cmbGrade"
        Me.cmbGrade.Size = New System.Drawing.Size(58, 21)
        Me.cmbGrade.TabIndex = 179
        '
        'lblSubjectCode
        '
        Me.lblSubjectCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubjectCode.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjectCode.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.lblSubjectCode.Location = New System.Drawing.Point(77, 3)
        Me.lblSubjectCode.Name = "lblSubjectCode"
        Me.lblSubjectCode.Size = New System.Drawing.Size(124, 21)
        Me.lblSubjectCode.TabIndex = 177
        Me.lblSubjectCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbSelectSubj
        '
        Me.cmbSelectSubj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectSubj.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectSubj.FormattingEnabled = True
        Me.cmbSelectSubj.Location = New System.Drawing.Point(6, 24)
        Me.cmbSelectSubj.Name = "cmbSelectSubj"
        Me.cmbSelectSubj.Size = New System.Drawing.Size(297, 21)
        Me.cmbSelectSubj.TabIndex = 171
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(6, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 16)
        Me.Label12.TabIndex = 172
        Me.Label12.Text = "Subjects"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Beige
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.cmdSetting)
        Me.Panel5.Controls.Add(Me.cmdLocation)
        Me.Panel5.Controls.Add(Me.cmdPrediction)
        Me.Panel5.Controls.Add(Me.cmdSpecial)
        Me.Panel5.Controls.Add(Me.cmdObservation)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.txtClassroomSetting)
        Me.Panel5.Controls.Add(Me.txtObservation)
        Me.Panel5.Controls.Add(Me.txtPrediction)
        Me.Panel5.Controls.Add(Me.txtSpecial)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.timeObs)
        Me.Panel5.Controls.Add(Me.txtLocation)
        Me.Panel5.Controls.Add(Me.dateObs)
        Me.Panel5.Location = New System.Drawing.Point(6, 41)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(403, 237)
        Me.Panel5.TabIndex = 183
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label21.Location = New System.Drawing.Point(7, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 46)
        Me.Label21.TabIndex = 192
        Me.Label21.Text = "Predictions or Expectation of Possible Behaviours From Observations Made"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label20.Location = New System.Drawing.Point(7, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 46)
        Me.Label20.TabIndex = 191
        Me.Label20.Text = "Special / Outstanding Behaviours Observed"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label19.Location = New System.Drawing.Point(7, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 25)
        Me.Label19.TabIndex = 190
        Me.Label19.Text = "What is Observed?"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdSetting
        '
        Me.cmdSetting.BackColor = System.Drawing.Color.White
        Me.cmdSetting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSetting.ForeColor = System.Drawing.Color.Teal
        Me.cmdSetting.Image = CType(resources.GetObject("cmdSetting.Image"), System.Drawing.Image)
        Me.cmdSetting.Location = New System.Drawing.Point(366, 205)
        Me.cmdSetting.Name = "cmdSetting"
        Me.cmdSetting.Size = New System.Drawing.Size(23, 21)
        Me.cmdSetting.TabIndex = 62
        Me.ToolTipAss.SetToolTip(Me.cmdSetting, "Select Classroom or setting")
        Me.cmdSetting.UseVisualStyleBackColor = False
        '
        'cmdLocation
        '
        Me.cmdLocation.BackColor = System.Drawing.Color.White
        Me.cmdLocation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLocation.ForeColor = System.Drawing.Color.Teal
        Me.cmdLocation.Image = CType(resources.GetObject("cmdLocation.Image"), System.Drawing.Image)
        Me.cmdLocation.Location = New System.Drawing.Point(366, 182)
        Me.cmdLocation.Name = "cmdLocation"
        Me.cmdLocation.Size = New System.Drawing.Size(23, 21)
        Me.cmdLocation.TabIndex = 60
        Me.ToolTipAss.SetToolTip(Me.cmdLocation, "Select Location")
        Me.cmdLocation.UseVisualStyleBackColor = False
        '
        'cmdPrediction
        '
        Me.cmdPrediction.BackColor = System.Drawing.Color.White
        Me.cmdPrediction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrediction.ForeColor = System.Drawing.Color.Teal
        Me.cmdPrediction.Image = CType(resources.GetObject("cmdPrediction.Image"), System.Drawing.Image)
        Me.cmdPrediction.Location = New System.Drawing.Point(366, 104)
        Me.cmdPrediction.Name = "cmdPrediction"
        Me.cmdPrediction.Size = New System.Drawing.Size(23, 21)
        Me.cmdPrediction.TabIndex = 56
        Me.ToolTipAss.SetToolTip(Me.cmdPrediction, "Select Prediction")
        Me.cmdPrediction.UseVisualStyleBackColor = False
        '
        'cmdSpecial
        '
        Me.cmdSpecial.BackColor = System.Drawing.Color.White
        Me.cmdSpecial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSpecial.ForeColor = System.Drawing.Color.Teal
        Me.cmdSpecial.Image = CType(resources.GetObject("cmdSpecial.Image"), System.Drawing.Image)
        Me.cmdSpecial.Location = New System.Drawing.Point(366, 57)
        Me.cmdSpecial.Name = "cmdSpecial"
        Me.cmdSpecial.Size = New System.Drawing.Size(23, 21)
        Me.cmdSpecial.TabIndex = 54
        Me.ToolTipAss.SetToolTip(Me.cmdSpecial, "Select Behaviour")
        Me.cmdSpecial.UseVisualStyleBackColor = False
        '
        'cmdObservation
        '
        Me.cmdObservation.BackColor = System.Drawing.Color.White
        Me.cmdObservation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdObservation.ForeColor = System.Drawing.Color.Teal
        Me.cmdObservation.Image = CType(resources.GetObject("cmdObservation.Image"), System.Drawing.Image)
        Me.cmdObservation.Location = New System.Drawing.Point(366, 23)
        Me.cmdObservation.Name = "cmdObservation"
        Me.cmdObservation.Size = New System.Drawing.Size(23, 21)
        Me.cmdObservation.TabIndex = 52
        Me.ToolTipAss.SetToolTip(Me.cmdObservation, "Select Observation")
        Me.cmdObservation.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Lavender
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label18.Location = New System.Drawing.Point(3, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(116, 16)
        Me.Label18.TabIndex = 184
        Me.Label18.Text = "OBSERVATION DETAILS"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label15.Location = New System.Drawing.Point(11, 209)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 53
        Me.Label15.Text = "Classroom / Setting"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtClassroomSetting
        '
        Me.txtClassroomSetting.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClassroomSetting.Location = New System.Drawing.Point(117, 205)
        Me.txtClassroomSetting.Name = "txtClassroomSetting"
        Me.txtClassroomSetting.ReadOnly = True
        Me.txtClassroomSetting.Size = New System.Drawing.Size(247, 21)
        Me.txtClassroomSetting.TabIndex = 61
        '
        'txtObservation
        '
        Me.txtObservation.Location = New System.Drawing.Point(117, 23)
        Me.txtObservation.Multiline = True
        Me.txtObservation.Name = "txtObservation"
        Me.txtObservation.Size = New System.Drawing.Size(247, 33)
        Me.txtObservation.TabIndex = 51
        '
        'txtPrediction
        '
        Me.txtPrediction.Location = New System.Drawing.Point(117, 104)
        Me.txtPrediction.Multiline = True
        Me.txtPrediction.Name = "txtPrediction"
        Me.txtPrediction.Size = New System.Drawing.Size(247, 46)
        Me.txtPrediction.TabIndex = 55
        '
        'txtSpecial
        '
        Me.txtSpecial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecial.Location = New System.Drawing.Point(117, 57)
        Me.txtSpecial.Multiline = True
        Me.txtSpecial.Name = "txtSpecial"
        Me.txtSpecial.Size = New System.Drawing.Size(247, 46)
        Me.txtSpecial.TabIndex = 53
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label16.Location = New System.Drawing.Point(19, 163)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 13)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Observation Date"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label17.Location = New System.Drawing.Point(64, 186)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "Location"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'timeObs
        '
        Me.timeObs.CustomFormat = "H:mm:ss"
        Me.timeObs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeObs.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.timeObs.Location = New System.Drawing.Point(233, 159)
        Me.timeObs.Name = "timeObs"
        Me.timeObs.Size = New System.Drawing.Size(84, 21)
        Me.timeObs.TabIndex = 58
        '
        'txtLocation
        '
        Me.txtLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocation.Location = New System.Drawing.Point(117, 182)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.ReadOnly = True
        Me.txtLocation.Size = New System.Drawing.Size(247, 21)
        Me.txtLocation.TabIndex = 59
        '
        'dateObs
        '
        Me.dateObs.CustomFormat = "dd-MMM-yyyy"
        Me.dateObs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateObs.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateObs.Location = New System.Drawing.Point(117, 159)
        Me.dateObs.Name = "dateObs"
        Me.dateObs.Size = New System.Drawing.Size(114, 21)
        Me.dateObs.TabIndex = 57
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.cmbAY)
        Me.Panel2.Controls.Add(Me.cmdStudent)
        Me.Panel2.Controls.Add(Me.txtDemotionClass)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtPromotionClass)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.cmdTerm)
        Me.Panel2.Controls.Add(Me.cmdLookupStudent)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.txtExpectedAttendance)
        Me.Panel2.Controls.Add(Me.cmbClassCode)
        Me.Panel2.Controls.Add(Me.txtEnrolledNo)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtNoSubjects)
        Me.Panel2.Controls.Add(Me.cmbStudent)
        Me.Panel2.Controls.Add(Me.cmdLookupTerm)
        Me.Panel2.Controls.Add(Me.txtNoStudents)
        Me.Panel2.Controls.Add(Me.cmbTermCode)
        Me.Panel2.Location = New System.Drawing.Point(6, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(884, 61)
        Me.Panel2.TabIndex = 173
        '
        'cmdStudent
        '
        Me.cmdStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdStudent.Image = CType(resources.GetObject("cmdStudent.Image"), System.Drawing.Image)
        Me.cmdStudent.Location = New System.Drawing.Point(606, 5)
        Me.cmdStudent.Name = "cmdStudent"
        Me.cmdStudent.Size = New System.Drawing.Size(54, 50)
        Me.cmdStudent.TabIndex = 26
        Me.ToolTipAss.SetToolTip(Me.cmdStudent, "Click for Student's Details")
        Me.cmdStudent.UseVisualStyleBackColor = True
        '
        'cmdTerm
        '
        Me.cmdTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdTerm.Image = CType(resources.GetObject("cmdTerm.Image"), System.Drawing.Image)
        Me.cmdTerm.Location = New System.Drawing.Point(5, 5)
        Me.cmdTerm.Name = "cmdTerm"
        Me.cmdTerm.Size = New System.Drawing.Size(54, 50)
        Me.cmdTerm.TabIndex = 18
        Me.cmdTerm.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.Controls.Add(Me.cmbAttendance)
        Me.Panel3.Controls.Add(Me.cmbNextClass)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.cmdOpenHeadMasterRemark)
        Me.Panel3.Controls.Add(Me.cmdOpenTeacherRemark)
        Me.Panel3.Controls.Add(Me.txtHeadmasterRemarks)
        Me.Panel3.Controls.Add(Me.txtTeacherRemarks)
        Me.Panel3.Controls.Add(Me.cmdLookupSubjectInterest)
        Me.Panel3.Controls.Add(Me.cmdLookupConduct)
        Me.Panel3.Controls.Add(Me.cmdLookupAttitude)
        Me.Panel3.Controls.Add(Me.cmbInterest)
        Me.Panel3.Controls.Add(Me.cmbAttitude)
        Me.Panel3.Controls.Add(Me.cmbConduct)
        Me.Panel3.Controls.Add(Me.cmbPromoted)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.lblAttendance)
        Me.Panel3.Location = New System.Drawing.Point(6, 353)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(884, 88)
        Me.Panel3.TabIndex = 174
        '
        'cmdeSign
        '
        Me.cmdeSign.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdeSign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdeSign.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdeSign.ForeColor = System.Drawing.Color.Teal
        Me.cmdeSign.Location = New System.Drawing.Point(658, 552)
        Me.cmdeSign.Name = "cmdeSign"
        Me.cmdeSign.Size = New System.Drawing.Size(58, 24)
        Me.cmdeSign.TabIndex = 177
        Me.cmdeSign.Text = "eSig&n"
        Me.ToolTipAss.SetToolTip(Me.cmdeSign, "Manage Electronic Signatures")
        Me.cmdeSign.UseVisualStyleBackColor = False
        '
        'cmdSubjTeacher
        '
        Me.cmdSubjTeacher.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSubjTeacher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubjTeacher.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubjTeacher.ForeColor = System.Drawing.Color.Teal
        Me.cmdSubjTeacher.Location = New System.Drawing.Point(568, 552)
        Me.cmdSubjTeacher.Name = "cmdSubjTeacher"
        Me.cmdSubjTeacher.Size = New System.Drawing.Size(90, 24)
        Me.cmdSubjTeacher.TabIndex = 179
        Me.cmdSubjTeacher.Text = "subj&Teacher"
        Me.ToolTipAss.SetToolTip(Me.cmdSubjTeacher, "Assign Subject Teachers")
        Me.cmdSubjTeacher.UseVisualStyleBackColor = False
        '
        'cmdSubjObs
        '
        Me.cmdSubjObs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSubjObs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubjObs.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubjObs.ForeColor = System.Drawing.Color.Teal
        Me.cmdSubjObs.Location = New System.Drawing.Point(456, 552)
        Me.cmdSubjObs.Name = "cmdSubjObs"
        Me.cmdSubjObs.Size = New System.Drawing.Size(112, 24)
        Me.cmdSubjObs.TabIndex = 180
        Me.cmdSubjObs.Text = "Subj&Observation"
        Me.ToolTipAss.SetToolTip(Me.cmdSubjObs, "Subject Obs")
        Me.cmdSubjObs.UseVisualStyleBackColor = False
        '
        'cmdAchievement
        '
        Me.cmdAchievement.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAchievement.BackColor = System.Drawing.Color.White
        Me.cmdAchievement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAchievement.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAchievement.ForeColor = System.Drawing.Color.Teal
        Me.cmdAchievement.Image = CType(resources.GetObject("cmdAchievement.Image"), System.Drawing.Image)
        Me.cmdAchievement.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAchievement.Location = New System.Drawing.Point(103, 7)
        Me.cmdAchievement.Name = "cmdAchievement"
        Me.cmdAchievement.Size = New System.Drawing.Size(92, 70)
        Me.cmdAchievement.TabIndex = 191
        Me.cmdAchievement.Text = "&Get Achievement"
        Me.cmdAchievement.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTipAss.SetToolTip(Me.cmdAchievement, "Select Achievement")
        Me.cmdAchievement.UseVisualStyleBackColor = False
        '
        'picMinimizeForm
        '
        Me.picMinimizeForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picMinimizeForm.Image = CType(resources.GetObject("picMinimizeForm.Image"), System.Drawing.Image)
        Me.picMinimizeForm.Location = New System.Drawing.Point(3, 547)
        Me.picMinimizeForm.Name = "picMinimizeForm"
        Me.picMinimizeForm.Size = New System.Drawing.Size(38, 33)
        Me.picMinimizeForm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimizeForm.TabIndex = 216
        Me.picMinimizeForm.TabStop = False
        Me.picMinimizeForm.Tag = ""
        Me.ToolTipAss.SetToolTip(Me.picMinimizeForm, "Minimize and show desktop")
        '
        'cmdAutorize
        '
        Me.cmdAutorize.BackColor = System.Drawing.Color.White
        Me.cmdAutorize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAutorize.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAutorize.ForeColor = System.Drawing.Color.Teal
        Me.cmdAutorize.Image = CType(resources.GetObject("cmdAutorize.Image"), System.Drawing.Image)
        Me.cmdAutorize.Location = New System.Drawing.Point(431, 552)
        Me.cmdAutorize.Name = "cmdAutorize"
        Me.cmdAutorize.Size = New System.Drawing.Size(25, 24)
        Me.cmdAutorize.TabIndex = 217
        Me.ToolTipAss.SetToolTip(Me.cmdAutorize, "Record students' attendance automatically")
        Me.cmdAutorize.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.picStudent)
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.lblStudentInfo)
        Me.Panel4.Location = New System.Drawing.Point(6, 442)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(884, 98)
        Me.Panel4.TabIndex = 175
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Lavender
        Me.Panel7.Controls.Add(Me.cmdAchievement)
        Me.Panel7.Controls.Add(Me.cmbAchievement)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Location = New System.Drawing.Point(247, 7)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(202, 84)
        Me.Panel7.TabIndex = 180
        '
        'cmbAchievement
        '
        Me.cmbAchievement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAchievement.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAchievement.FormattingEnabled = True
        Me.cmbAchievement.Items.AddRange(New Object() {"Needs Efforts and Assistance / Attention"})
        Me.cmbAchievement.Location = New System.Drawing.Point(10, 54)
        Me.cmbAchievement.Name = "cmbAchievement"
        Me.cmbAchievement.Size = New System.Drawing.Size(78, 21)
        Me.cmbAchievement.TabIndex = 190
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label22.Location = New System.Drawing.Point(7, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 47)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "STUDENT'S ACHIEVEMENT"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Lavender
        Me.Panel6.Controls.Add(Me.lblNoAssessment)
        Me.Panel6.Controls.Add(Me.Label71)
        Me.Panel6.Controls.Add(Me.Label70)
        Me.Panel6.Controls.Add(Me.timeCreated)
        Me.Panel6.Controls.Add(Me.txtUserID)
        Me.Panel6.Controls.Add(Me.dateCreated)
        Me.Panel6.Location = New System.Drawing.Point(5, 7)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(239, 84)
        Me.Panel6.TabIndex = 179
        '
        'picStudent
        '
        Me.picStudent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStudent.Location = New System.Drawing.Point(804, 10)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(71, 78)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 0
        Me.picStudent.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Teal
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(801, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 171
        Me.PictureBox1.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Location = New System.Drawing.Point(41, 554)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(200, 20)
        Me.Label40.TabIndex = 176
        Me.Label40.Text = "OBSERVATION ASSESSMENT"
        '
        'panel_all
        '
        Me.panel_all.BackColor = System.Drawing.Color.Teal
        Me.panel_all.Controls.Add(Me.myProgressBar)
        Me.panel_all.Controls.Add(Me.cmdAutorize)
        Me.panel_all.Controls.Add(Me.picMinimizeForm)
        Me.panel_all.Controls.Add(Me.cmdSubjObs)
        Me.panel_all.Controls.Add(Me.cmdSubjTeacher)
        Me.panel_all.Controls.Add(Me.cmdeSign)
        Me.panel_all.Controls.Add(Me.Label40)
        Me.panel_all.Controls.Add(Me.Panel4)
        Me.panel_all.Controls.Add(Me.Panel3)
        Me.panel_all.Controls.Add(Me.Panel2)
        Me.panel_all.Controls.Add(Me.Panel1)
        Me.panel_all.Controls.Add(Me.cmdNext)
        Me.panel_all.Controls.Add(Me.cmdBack)
        Me.panel_all.Controls.Add(Me.cmdClose)
        Me.panel_all.Controls.Add(Me.cmdDelete)
        Me.panel_all.Controls.Add(Me.cmdSave)
        Me.panel_all.Controls.Add(Me.Label1)
        Me.panel_all.Location = New System.Drawing.Point(3, 3)
        Me.panel_all.Name = "panel_all"
        Me.panel_all.Size = New System.Drawing.Size(895, 582)
        Me.panel_all.TabIndex = 192
        '
        'myProgressBar
        '
        Me.myProgressBar.Location = New System.Drawing.Point(6, 542)
        Me.myProgressBar.Name = "myProgressBar"
        Me.myProgressBar.Size = New System.Drawing.Size(884, 4)
        Me.myProgressBar.TabIndex = 218
        Me.myProgressBar.Visible = False
        '
        'frmObservation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkCyan
        Me.ClientSize = New System.Drawing.Size(902, 589)
        Me.ControlBox = False
        Me.Controls.Add(Me.panel_all)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmObservation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_all.ResumeLayout(False)
        Me.panel_all.PerformLayout()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
