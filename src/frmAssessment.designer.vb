Partial Class frmAssessment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssessment))
        Me.lblNoAssessment = New System.Windows.Forms.Label
        Me.chkNoClassPostions = New System.Windows.Forms.CheckBox
        Me.chkNoAggregate = New System.Windows.Forms.CheckBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.myProgressBar = New System.Windows.Forms.ProgressBar
        Me.picStudent = New System.Windows.Forms.PictureBox
        Me.lblStudentInfo = New System.Windows.Forms.Label
        Me.timeCreated = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtS12_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS11_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS10_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS9_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS8_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS7_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS6_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS5_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS4_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS3_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS2_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS1_RawScoreB = New System.Windows.Forms.TextBox
        Me.txtS12_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS11_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS10_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS9_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS8_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS7_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS6_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS5_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS4_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS3_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS2_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtS1_RawScoreA = New System.Windows.Forms.TextBox
        Me.txtClass = New System.Windows.Forms.TextBox
        Me.txtTerm = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.dateNextTerm = New System.Windows.Forms.DateTimePicker
        Me.cmdStatus = New System.Windows.Forms.Button
        Me.cmdStudentName = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtS12_Remark = New System.Windows.Forms.TextBox
        Me.txtS11_Remark = New System.Windows.Forms.TextBox
        Me.txtS10_Remark = New System.Windows.Forms.TextBox
        Me.txtS9_Remark = New System.Windows.Forms.TextBox
        Me.txtS8_Remark = New System.Windows.Forms.TextBox
        Me.txtS7_Remark = New System.Windows.Forms.TextBox
        Me.txtS6_Remark = New System.Windows.Forms.TextBox
        Me.txtS5_Remark = New System.Windows.Forms.TextBox
        Me.txtS4_Remark = New System.Windows.Forms.TextBox
        Me.txtS3_Remark = New System.Windows.Forms.TextBox
        Me.txtS2_Remark = New System.Windows.Forms.TextBox
        Me.txtS1_Remark = New System.Windows.Forms.TextBox
        Me.txtS12_Grade = New System.Windows.Forms.TextBox
        Me.txtS11_Grade = New System.Windows.Forms.TextBox
        Me.txtS10_Grade = New System.Windows.Forms.TextBox
        Me.txtS9_Grade = New System.Windows.Forms.TextBox
        Me.txtS8_Grade = New System.Windows.Forms.TextBox
        Me.txtS7_Grade = New System.Windows.Forms.TextBox
        Me.txtS6_Grade = New System.Windows.Forms.TextBox
        Me.txtS5_Grade = New System.Windows.Forms.TextBox
        Me.txtS4_Grade = New System.Windows.Forms.TextBox
        Me.txtS3_Grade = New System.Windows.Forms.TextBox
        Me.txtS2_Grade = New System.Windows.Forms.TextBox
        Me.txtS1_Grade = New System.Windows.Forms.TextBox
        Me.txtS12_Marks = New System.Windows.Forms.TextBox
        Me.txtS11_Marks = New System.Windows.Forms.TextBox
        Me.txtS10_Marks = New System.Windows.Forms.TextBox
        Me.txtS9_Marks = New System.Windows.Forms.TextBox
        Me.txtS8_Marks = New System.Windows.Forms.TextBox
        Me.txtS7_Marks = New System.Windows.Forms.TextBox
        Me.txtS6_Marks = New System.Windows.Forms.TextBox
        Me.txtS5_Marks = New System.Windows.Forms.TextBox
        Me.txtS4_Marks = New System.Windows.Forms.TextBox
        Me.txtS3_Marks = New System.Windows.Forms.TextBox
        Me.txtS2_Marks = New System.Windows.Forms.TextBox
        Me.txtS1_Marks = New System.Windows.Forms.TextBox
        Me.txtS12_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS11_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS10_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS9_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS8_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS7_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS6_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS5_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS4_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS3_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS2_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS1_ScoreB = New System.Windows.Forms.TextBox
        Me.txtS12_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS11_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS10_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS9_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS8_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS7_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS6_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS5_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS4_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS3_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS2_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS1_ScoreA = New System.Windows.Forms.TextBox
        Me.txtS12_Name = New System.Windows.Forms.TextBox
        Me.txtS11_Name = New System.Windows.Forms.TextBox
        Me.txtS10_Name = New System.Windows.Forms.TextBox
        Me.txtS9_Name = New System.Windows.Forms.TextBox
        Me.txtS8_Name = New System.Windows.Forms.TextBox
        Me.txtS7_Name = New System.Windows.Forms.TextBox
        Me.txtS6_Name = New System.Windows.Forms.TextBox
        Me.txtS5_Name = New System.Windows.Forms.TextBox
        Me.txtS4_Name = New System.Windows.Forms.TextBox
        Me.txtS3_Name = New System.Windows.Forms.TextBox
        Me.txtS2_Name = New System.Windows.Forms.TextBox
        Me.txtS1_Name = New System.Windows.Forms.TextBox
        Me.txtS12_Position = New System.Windows.Forms.TextBox
        Me.txtS11_Position = New System.Windows.Forms.TextBox
        Me.txtS10_Position = New System.Windows.Forms.TextBox
        Me.txtS9_Position = New System.Windows.Forms.TextBox
        Me.txtS8_Position = New System.Windows.Forms.TextBox
        Me.txtS7_Position = New System.Windows.Forms.TextBox
        Me.txtS6_Position = New System.Windows.Forms.TextBox
        Me.txtS5_Position = New System.Windows.Forms.TextBox
        Me.txtS4_Position = New System.Windows.Forms.TextBox
        Me.txtS3_Position = New System.Windows.Forms.TextBox
        Me.txtS2_Position = New System.Windows.Forms.TextBox
        Me.txtS1_Position = New System.Windows.Forms.TextBox
        Me.txtS12_Code = New System.Windows.Forms.TextBox
        Me.txtS11_Code = New System.Windows.Forms.TextBox
        Me.txtS10_Code = New System.Windows.Forms.TextBox
        Me.txtS9_Code = New System.Windows.Forms.TextBox
        Me.txtS8_Code = New System.Windows.Forms.TextBox
        Me.txtS7_Code = New System.Windows.Forms.TextBox
        Me.txtS6_Code = New System.Windows.Forms.TextBox
        Me.txtS5_Code = New System.Windows.Forms.TextBox
        Me.txtS4_Code = New System.Windows.Forms.TextBox
        Me.txtS3_Code = New System.Windows.Forms.TextBox
        Me.txtS2_Code = New System.Windows.Forms.TextBox
        Me.txtS1_Code = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbAY = New System.Windows.Forms.ComboBox
        Me.cmdStudent = New System.Windows.Forms.Button
        Me.txtDemotionClass = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPromotionClass = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdTerm = New System.Windows.Forms.Button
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
        Me.txtAttendance = New System.Windows.Forms.ComboBox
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
        Me.txtAggregate = New System.Windows.Forms.TextBox
        Me.txtPosition = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdPreviewTerminalReport = New System.Windows.Forms.Button
        Me.LovConnection = New System.Data.OleDb.OleDbConnection
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.LovCommand = New System.Data.OleDb.OleDbCommand
        Me.LovDataSet = New System.Data.DataSet
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.bgWorker = New System.ComponentModel.BackgroundWorker
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ToolTipAss = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNoAssessment
        '
        Me.lblNoAssessment.AutoSize = True
        Me.lblNoAssessment.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssessment.ForeColor = System.Drawing.Color.Teal
        Me.lblNoAssessment.Location = New System.Drawing.Point(6, 60)
        Me.lblNoAssessment.Name = "lblNoAssessment"
        Me.lblNoAssessment.Size = New System.Drawing.Size(109, 18)
        Me.lblNoAssessment.TabIndex = 48
        Me.lblNoAssessment.Text = "Student Asssessed"
        Me.lblNoAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkNoClassPostions
        '
        Me.chkNoClassPostions.AutoSize = True
        Me.chkNoClassPostions.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoClassPostions.ForeColor = System.Drawing.Color.Teal
        Me.chkNoClassPostions.Location = New System.Drawing.Point(113, 5)
        Me.chkNoClassPostions.Name = "chkNoClassPostions"
        Me.chkNoClassPostions.Size = New System.Drawing.Size(115, 18)
        Me.chkNoClassPostions.TabIndex = 47
        Me.chkNoClassPostions.Text = "No Class Positions"
        Me.ToolTipAss.SetToolTip(Me.chkNoClassPostions, "Select this if Students' Class Position is not needed on the terminal reports")
        Me.chkNoClassPostions.UseVisualStyleBackColor = True
        '
        'chkNoAggregate
        '
        Me.chkNoAggregate.AutoSize = True
        Me.chkNoAggregate.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoAggregate.ForeColor = System.Drawing.Color.Teal
        Me.chkNoAggregate.Location = New System.Drawing.Point(7, 5)
        Me.chkNoAggregate.Name = "chkNoAggregate"
        Me.chkNoAggregate.Size = New System.Drawing.Size(94, 18)
        Me.chkNoAggregate.TabIndex = 17
        Me.chkNoAggregate.Text = "No Aggregate"
        Me.ToolTipAss.SetToolTip(Me.chkNoAggregate, "Select this if Students' Aggregate is not needed on the terminal reports")
        Me.chkNoAggregate.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Teal
        Me.Label71.Location = New System.Drawing.Point(110, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 46
        Me.Label71.Text = "Created Date"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Teal
        Me.Label70.Location = New System.Drawing.Point(6, 24)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(29, 13)
        Me.Label70.TabIndex = 45
        Me.Label70.Text = "User"
        '
        'myProgressBar
        '
        Me.myProgressBar.Location = New System.Drawing.Point(12, 509)
        Me.myProgressBar.Name = "myProgressBar"
        Me.myProgressBar.Size = New System.Drawing.Size(884, 10)
        Me.myProgressBar.TabIndex = 17
        Me.myProgressBar.Visible = False
        '
        'picStudent
        '
        Me.picStudent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStudent.Location = New System.Drawing.Point(817, 10)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(57, 62)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 0
        Me.picStudent.TabStop = False
        '
        'lblStudentInfo
        '
        Me.lblStudentInfo.BackColor = System.Drawing.Color.LightGray
        Me.lblStudentInfo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStudentInfo.ForeColor = System.Drawing.Color.Teal
        Me.lblStudentInfo.Location = New System.Drawing.Point(283, 7)
        Me.lblStudentInfo.Name = "lblStudentInfo"
        Me.lblStudentInfo.Size = New System.Drawing.Size(526, 68)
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
        Me.timeCreated.Location = New System.Drawing.Point(203, 38)
        Me.timeCreated.Name = "timeCreated"
        Me.timeCreated.Size = New System.Drawing.Size(73, 21)
        Me.timeCreated.TabIndex = 44
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label13.Location = New System.Drawing.Point(315, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 170
        Me.Label13.Text = "CURRENT"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtS12_RawScoreB
        '
        Me.txtS12_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS12_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_RawScoreB.Location = New System.Drawing.Point(811, 140)
        Me.txtS12_RawScoreB.Name = "txtS12_RawScoreB"
        Me.txtS12_RawScoreB.Size = New System.Drawing.Size(34, 21)
        Me.txtS12_RawScoreB.TabIndex = 169
        Me.txtS12_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_RawScoreB
        '
        Me.txtS11_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS11_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_RawScoreB.Location = New System.Drawing.Point(742, 140)
        Me.txtS11_RawScoreB.Name = "txtS11_RawScoreB"
        Me.txtS11_RawScoreB.Size = New System.Drawing.Size(34, 21)
        Me.txtS11_RawScoreB.TabIndex = 167
        Me.txtS11_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_RawScoreB
        '
        Me.txtS10_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS10_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_RawScoreB.Location = New System.Drawing.Point(673, 140)
        Me.txtS10_RawScoreB.Name = "txtS10_RawScoreB"
        Me.txtS10_RawScoreB.Size = New System.Drawing.Size(34, 21)
        Me.txtS10_RawScoreB.TabIndex = 165
        Me.txtS10_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_RawScoreB
        '
        Me.txtS9_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS9_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_RawScoreB.Location = New System.Drawing.Point(608, 140)
        Me.txtS9_RawScoreB.Name = "txtS9_RawScoreB"
        Me.txtS9_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS9_RawScoreB.TabIndex = 163
        Me.txtS9_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_RawScoreB
        '
        Me.txtS8_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS8_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_RawScoreB.Location = New System.Drawing.Point(543, 140)
        Me.txtS8_RawScoreB.Name = "txtS8_RawScoreB"
        Me.txtS8_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS8_RawScoreB.TabIndex = 161
        Me.txtS8_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_RawScoreB
        '
        Me.txtS7_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS7_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_RawScoreB.Location = New System.Drawing.Point(478, 140)
        Me.txtS7_RawScoreB.Name = "txtS7_RawScoreB"
        Me.txtS7_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS7_RawScoreB.TabIndex = 159
        Me.txtS7_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_RawScoreB
        '
        Me.txtS6_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS6_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_RawScoreB.Location = New System.Drawing.Point(413, 140)
        Me.txtS6_RawScoreB.Name = "txtS6_RawScoreB"
        Me.txtS6_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS6_RawScoreB.TabIndex = 157
        Me.txtS6_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_RawScoreB
        '
        Me.txtS5_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS5_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_RawScoreB.Location = New System.Drawing.Point(348, 140)
        Me.txtS5_RawScoreB.Name = "txtS5_RawScoreB"
        Me.txtS5_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS5_RawScoreB.TabIndex = 155
        Me.txtS5_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_RawScoreB
        '
        Me.txtS4_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS4_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_RawScoreB.Location = New System.Drawing.Point(283, 140)
        Me.txtS4_RawScoreB.Name = "txtS4_RawScoreB"
        Me.txtS4_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS4_RawScoreB.TabIndex = 153
        Me.txtS4_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_RawScoreB
        '
        Me.txtS3_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS3_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_RawScoreB.Location = New System.Drawing.Point(218, 140)
        Me.txtS3_RawScoreB.Name = "txtS3_RawScoreB"
        Me.txtS3_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS3_RawScoreB.TabIndex = 151
        Me.txtS3_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_RawScoreB
        '
        Me.txtS2_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS2_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_RawScoreB.Location = New System.Drawing.Point(153, 140)
        Me.txtS2_RawScoreB.Name = "txtS2_RawScoreB"
        Me.txtS2_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS2_RawScoreB.TabIndex = 149
        Me.txtS2_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_RawScoreB
        '
        Me.txtS1_RawScoreB.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS1_RawScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_RawScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_RawScoreB.Location = New System.Drawing.Point(88, 140)
        Me.txtS1_RawScoreB.Name = "txtS1_RawScoreB"
        Me.txtS1_RawScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS1_RawScoreB.TabIndex = 147
        Me.txtS1_RawScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_RawScoreA
        '
        Me.txtS12_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS12_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_RawScoreA.Location = New System.Drawing.Point(811, 118)
        Me.txtS12_RawScoreA.Name = "txtS12_RawScoreA"
        Me.txtS12_RawScoreA.Size = New System.Drawing.Size(34, 21)
        Me.txtS12_RawScoreA.TabIndex = 168
        Me.txtS12_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_RawScoreA
        '
        Me.txtS11_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS11_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_RawScoreA.Location = New System.Drawing.Point(742, 118)
        Me.txtS11_RawScoreA.Name = "txtS11_RawScoreA"
        Me.txtS11_RawScoreA.Size = New System.Drawing.Size(34, 21)
        Me.txtS11_RawScoreA.TabIndex = 166
        Me.txtS11_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_RawScoreA
        '
        Me.txtS10_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS10_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_RawScoreA.Location = New System.Drawing.Point(673, 118)
        Me.txtS10_RawScoreA.Name = "txtS10_RawScoreA"
        Me.txtS10_RawScoreA.Size = New System.Drawing.Size(34, 21)
        Me.txtS10_RawScoreA.TabIndex = 164
        Me.txtS10_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_RawScoreA
        '
        Me.txtS9_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS9_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_RawScoreA.Location = New System.Drawing.Point(608, 118)
        Me.txtS9_RawScoreA.Name = "txtS9_RawScoreA"
        Me.txtS9_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS9_RawScoreA.TabIndex = 162
        Me.txtS9_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_RawScoreA
        '
        Me.txtS8_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS8_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_RawScoreA.Location = New System.Drawing.Point(543, 118)
        Me.txtS8_RawScoreA.Name = "txtS8_RawScoreA"
        Me.txtS8_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS8_RawScoreA.TabIndex = 160
        Me.txtS8_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_RawScoreA
        '
        Me.txtS7_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS7_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_RawScoreA.Location = New System.Drawing.Point(478, 118)
        Me.txtS7_RawScoreA.Name = "txtS7_RawScoreA"
        Me.txtS7_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS7_RawScoreA.TabIndex = 158
        Me.txtS7_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_RawScoreA
        '
        Me.txtS6_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS6_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_RawScoreA.Location = New System.Drawing.Point(413, 118)
        Me.txtS6_RawScoreA.Name = "txtS6_RawScoreA"
        Me.txtS6_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS6_RawScoreA.TabIndex = 156
        Me.txtS6_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_RawScoreA
        '
        Me.txtS5_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS5_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_RawScoreA.Location = New System.Drawing.Point(348, 118)
        Me.txtS5_RawScoreA.Name = "txtS5_RawScoreA"
        Me.txtS5_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS5_RawScoreA.TabIndex = 154
        Me.txtS5_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_RawScoreA
        '
        Me.txtS4_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS4_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_RawScoreA.Location = New System.Drawing.Point(283, 118)
        Me.txtS4_RawScoreA.Name = "txtS4_RawScoreA"
        Me.txtS4_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS4_RawScoreA.TabIndex = 152
        Me.txtS4_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_RawScoreA
        '
        Me.txtS3_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS3_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_RawScoreA.Location = New System.Drawing.Point(218, 118)
        Me.txtS3_RawScoreA.Name = "txtS3_RawScoreA"
        Me.txtS3_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS3_RawScoreA.TabIndex = 150
        Me.txtS3_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_RawScoreA
        '
        Me.txtS2_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS2_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_RawScoreA.Location = New System.Drawing.Point(153, 118)
        Me.txtS2_RawScoreA.Name = "txtS2_RawScoreA"
        Me.txtS2_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS2_RawScoreA.TabIndex = 148
        Me.txtS2_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_RawScoreA
        '
        Me.txtS1_RawScoreA.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtS1_RawScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_RawScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_RawScoreA.Location = New System.Drawing.Point(88, 118)
        Me.txtS1_RawScoreA.Name = "txtS1_RawScoreA"
        Me.txtS1_RawScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS1_RawScoreA.TabIndex = 146
        Me.txtS1_RawScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtClass
        '
        Me.txtClass.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClass.Location = New System.Drawing.Point(407, 10)
        Me.txtClass.Name = "txtClass"
        Me.txtClass.ReadOnly = True
        Me.txtClass.Size = New System.Drawing.Size(157, 21)
        Me.txtClass.TabIndex = 145
        '
        'txtTerm
        '
        Me.txtTerm.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerm.Location = New System.Drawing.Point(608, 10)
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.ReadOnly = True
        Me.txtTerm.Size = New System.Drawing.Size(72, 21)
        Me.txtTerm.TabIndex = 144
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(573, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "Term"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(372, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 142
        Me.Label9.Text = "Class"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(681, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Next Term Begins"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dateNextTerm
        '
        Me.dateNextTerm.CustomFormat = "dd/MM/yyyy"
        Me.dateNextTerm.Enabled = False
        Me.dateNextTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateNextTerm.Location = New System.Drawing.Point(774, 10)
        Me.dateNextTerm.Name = "dateNextTerm"
        Me.dateNextTerm.Size = New System.Drawing.Size(100, 20)
        Me.dateNextTerm.TabIndex = 10
        '
        'cmdStatus
        '
        Me.cmdStatus.BackColor = System.Drawing.Color.Silver
        Me.cmdStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStatus.ForeColor = System.Drawing.Color.Teal
        Me.cmdStatus.Location = New System.Drawing.Point(5, 39)
        Me.cmdStatus.Name = "cmdStatus"
        Me.cmdStatus.Size = New System.Drawing.Size(81, 32)
        Me.cmdStatus.TabIndex = 50
        Me.cmdStatus.Text = "[        +        ]"
        Me.cmdStatus.UseVisualStyleBackColor = False
        '
        'cmdStudentName
        '
        Me.cmdStudentName.BackColor = System.Drawing.Color.Silver
        Me.cmdStudentName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudentName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStudentName.ForeColor = System.Drawing.Color.Teal
        Me.cmdStudentName.Location = New System.Drawing.Point(5, 5)
        Me.cmdStudentName.Name = "cmdStudentName"
        Me.cmdStudentName.Size = New System.Drawing.Size(874, 30)
        Me.cmdStudentName.TabIndex = 141
        Me.cmdStudentName.Text = "Subject Marks Details"
        Me.cmdStudentName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStudentName.UseVisualStyleBackColor = False
        '
        'cmdNew
        '
        Me.cmdNew.BackColor = System.Drawing.Color.Silver
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNew.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.cmdNew.ForeColor = System.Drawing.Color.Teal
        Me.cmdNew.Location = New System.Drawing.Point(5, 39)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(81, 32)
        Me.cmdNew.TabIndex = 140
        Me.cmdNew.Text = "+"
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Silver
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button20.ForeColor = System.Drawing.Color.Teal
        Me.Button20.Location = New System.Drawing.Point(5, 227)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(81, 23)
        Me.Button20.TabIndex = 139
        Me.Button20.Text = "POSITION"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Silver
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button19.ForeColor = System.Drawing.Color.Teal
        Me.Button19.Location = New System.Drawing.Point(5, 205)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(81, 23)
        Me.Button19.TabIndex = 138
        Me.Button19.Text = "REMARK"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Silver
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button18.ForeColor = System.Drawing.Color.Teal
        Me.Button18.Location = New System.Drawing.Point(5, 183)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(81, 23)
        Me.Button18.TabIndex = 137
        Me.Button18.Text = "GRADE"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Silver
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button17.ForeColor = System.Drawing.Color.Teal
        Me.Button17.Location = New System.Drawing.Point(5, 161)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(81, 23)
        Me.Button17.TabIndex = 136
        Me.Button17.Text = "MARKS"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button15.ForeColor = System.Drawing.Color.Teal
        Me.Button15.Location = New System.Drawing.Point(5, 139)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(81, 23)
        Me.Button15.TabIndex = 135
        Me.Button15.Text = "EXAMS SCORE"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Silver
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button16.ForeColor = System.Drawing.Color.Teal
        Me.Button16.Location = New System.Drawing.Point(5, 117)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(81, 23)
        Me.Button16.TabIndex = 134
        Me.Button16.Text = "CLASS SCORE"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button14.ForeColor = System.Drawing.Color.Teal
        Me.Button14.Location = New System.Drawing.Point(5, 95)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(81, 23)
        Me.Button14.TabIndex = 133
        Me.Button14.Text = "NAME"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Button13.ForeColor = System.Drawing.Color.Teal
        Me.Button13.Location = New System.Drawing.Point(5, 73)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(81, 23)
        Me.Button13.TabIndex = 132
        Me.Button13.Text = "CODE"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Silver
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Teal
        Me.Button7.Location = New System.Drawing.Point(811, 39)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(68, 32)
        Me.Button7.TabIndex = 131
        Me.Button7.Text = "SUBJECT 12"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Silver
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Teal
        Me.Button8.Location = New System.Drawing.Point(742, 39)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(68, 32)
        Me.Button8.TabIndex = 130
        Me.Button8.Text = "SUBJECT 11"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Teal
        Me.Button9.Location = New System.Drawing.Point(673, 39)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(68, 32)
        Me.Button9.TabIndex = 129
        Me.Button9.Text = "SUBJECT 10"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Silver
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Teal
        Me.Button10.Location = New System.Drawing.Point(608, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 32)
        Me.Button10.TabIndex = 128
        Me.Button10.Text = "SUBJECT 9"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Silver
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Teal
        Me.Button11.Location = New System.Drawing.Point(543, 39)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(64, 32)
        Me.Button11.TabIndex = 127
        Me.Button11.Text = "SUBJECT 8"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Teal
        Me.Button12.Location = New System.Drawing.Point(478, 39)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(64, 32)
        Me.Button12.TabIndex = 126
        Me.Button12.Text = "SUBJECT 7"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Teal
        Me.Button5.Location = New System.Drawing.Point(413, 39)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(64, 32)
        Me.Button5.TabIndex = 125
        Me.Button5.Text = "SUBJECT 6"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Silver
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Teal
        Me.Button6.Location = New System.Drawing.Point(348, 39)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(64, 32)
        Me.Button6.TabIndex = 124
        Me.Button6.Text = "SUBJECT 5"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Teal
        Me.Button3.Location = New System.Drawing.Point(283, 39)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(64, 32)
        Me.Button3.TabIndex = 123
        Me.Button3.Text = "SUBJECT 4"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Teal
        Me.Button4.Location = New System.Drawing.Point(218, 39)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(64, 32)
        Me.Button4.TabIndex = 122
        Me.Button4.Text = "SUBJECT 3"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Teal
        Me.Button2.Location = New System.Drawing.Point(153, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 32)
        Me.Button2.TabIndex = 121
        Me.Button2.Text = "SUBJECT 2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Teal
        Me.Button1.Location = New System.Drawing.Point(88, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 32)
        Me.Button1.TabIndex = 120
        Me.Button1.Text = "SUBJECT 1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txtS12_Remark
        '
        Me.txtS12_Remark.BackColor = System.Drawing.Color.Silver
        Me.txtS12_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_Remark.Location = New System.Drawing.Point(811, 206)
        Me.txtS12_Remark.Name = "txtS12_Remark"
        Me.txtS12_Remark.ReadOnly = True
        Me.txtS12_Remark.Size = New System.Drawing.Size(68, 21)
        Me.txtS12_Remark.TabIndex = 119
        Me.txtS12_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_Remark
        '
        Me.txtS11_Remark.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS11_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_Remark.Location = New System.Drawing.Point(742, 206)
        Me.txtS11_Remark.Name = "txtS11_Remark"
        Me.txtS11_Remark.ReadOnly = True
        Me.txtS11_Remark.Size = New System.Drawing.Size(68, 21)
        Me.txtS11_Remark.TabIndex = 118
        Me.txtS11_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_Remark
        '
        Me.txtS10_Remark.BackColor = System.Drawing.Color.Silver
        Me.txtS10_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_Remark.Location = New System.Drawing.Point(673, 206)
        Me.txtS10_Remark.Name = "txtS10_Remark"
        Me.txtS10_Remark.ReadOnly = True
        Me.txtS10_Remark.Size = New System.Drawing.Size(68, 21)
        Me.txtS10_Remark.TabIndex = 117
        Me.txtS10_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_Remark
        '
        Me.txtS9_Remark.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS9_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_Remark.Location = New System.Drawing.Point(608, 206)
        Me.txtS9_Remark.Name = "txtS9_Remark"
        Me.txtS9_Remark.ReadOnly = True
        Me.txtS9_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS9_Remark.TabIndex = 116
        Me.txtS9_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_Remark
        '
        Me.txtS8_Remark.BackColor = System.Drawing.Color.Silver
        Me.txtS8_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_Remark.Location = New System.Drawing.Point(543, 206)
        Me.txtS8_Remark.Name = "txtS8_Remark"
        Me.txtS8_Remark.ReadOnly = True
        Me.txtS8_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS8_Remark.TabIndex = 115
        Me.txtS8_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_Remark
        '
        Me.txtS7_Remark.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS7_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_Remark.Location = New System.Drawing.Point(478, 206)
        Me.txtS7_Remark.Name = "txtS7_Remark"
        Me.txtS7_Remark.ReadOnly = True
        Me.txtS7_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS7_Remark.TabIndex = 114
        Me.txtS7_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_Remark
        '
        Me.txtS6_Remark.BackColor = System.Drawing.Color.Silver
        Me.txtS6_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_Remark.Location = New System.Drawing.Point(413, 206)
        Me.txtS6_Remark.Name = "txtS6_Remark"
        Me.txtS6_Remark.ReadOnly = True
        Me.txtS6_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS6_Remark.TabIndex = 113
        Me.txtS6_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_Remark
        '
        Me.txtS5_Remark.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS5_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_Remark.Location = New System.Drawing.Point(348, 206)
        Me.txtS5_Remark.Name = "txtS5_Remark"
        Me.txtS5_Remark.ReadOnly = True
        Me.txtS5_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS5_Remark.TabIndex = 112
        Me.txtS5_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_Remark
        '
        Me.txtS4_Remark.BackColor = System.Drawing.Color.Silver
        Me.txtS4_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_Remark.Location = New System.Drawing.Point(283, 206)
        Me.txtS4_Remark.Name = "txtS4_Remark"
        Me.txtS4_Remark.ReadOnly = True
        Me.txtS4_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS4_Remark.TabIndex = 111
        Me.txtS4_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_Remark
        '
        Me.txtS3_Remark.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS3_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_Remark.Location = New System.Drawing.Point(218, 206)
        Me.txtS3_Remark.Name = "txtS3_Remark"
        Me.txtS3_Remark.ReadOnly = True
        Me.txtS3_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS3_Remark.TabIndex = 110
        Me.txtS3_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_Remark
        '
        Me.txtS2_Remark.BackColor = System.Drawing.Color.Silver
        Me.txtS2_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_Remark.Location = New System.Drawing.Point(153, 206)
        Me.txtS2_Remark.Name = "txtS2_Remark"
        Me.txtS2_Remark.ReadOnly = True
        Me.txtS2_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS2_Remark.TabIndex = 109
        Me.txtS2_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_Remark
        '
        Me.txtS1_Remark.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS1_Remark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_Remark.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_Remark.Location = New System.Drawing.Point(88, 206)
        Me.txtS1_Remark.Name = "txtS1_Remark"
        Me.txtS1_Remark.ReadOnly = True
        Me.txtS1_Remark.Size = New System.Drawing.Size(64, 21)
        Me.txtS1_Remark.TabIndex = 108
        Me.txtS1_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_Grade
        '
        Me.txtS12_Grade.BackColor = System.Drawing.Color.Silver
        Me.txtS12_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_Grade.Location = New System.Drawing.Point(811, 184)
        Me.txtS12_Grade.Name = "txtS12_Grade"
        Me.txtS12_Grade.ReadOnly = True
        Me.txtS12_Grade.Size = New System.Drawing.Size(68, 21)
        Me.txtS12_Grade.TabIndex = 107
        Me.txtS12_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_Grade
        '
        Me.txtS11_Grade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS11_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_Grade.Location = New System.Drawing.Point(742, 184)
        Me.txtS11_Grade.Name = "txtS11_Grade"
        Me.txtS11_Grade.ReadOnly = True
        Me.txtS11_Grade.Size = New System.Drawing.Size(68, 21)
        Me.txtS11_Grade.TabIndex = 106
        Me.txtS11_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_Grade
        '
        Me.txtS10_Grade.BackColor = System.Drawing.Color.Silver
        Me.txtS10_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_Grade.Location = New System.Drawing.Point(673, 184)
        Me.txtS10_Grade.Name = "txtS10_Grade"
        Me.txtS10_Grade.ReadOnly = True
        Me.txtS10_Grade.Size = New System.Drawing.Size(68, 21)
        Me.txtS10_Grade.TabIndex = 105
        Me.txtS10_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_Grade
        '
        Me.txtS9_Grade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS9_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_Grade.Location = New System.Drawing.Point(608, 184)
        Me.txtS9_Grade.Name = "txtS9_Grade"
        Me.txtS9_Grade.ReadOnly = True
        Me.txtS9_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS9_Grade.TabIndex = 104
        Me.txtS9_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_Grade
        '
        Me.txtS8_Grade.BackColor = System.Drawing.Color.Silver
        Me.txtS8_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_Grade.Location = New System.Drawing.Point(543, 184)
        Me.txtS8_Grade.Name = "txtS8_Grade"
        Me.txtS8_Grade.ReadOnly = True
        Me.txtS8_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS8_Grade.TabIndex = 103
        Me.txtS8_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_Grade
        '
        Me.txtS7_Grade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS7_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_Grade.Location = New System.Drawing.Point(478, 184)
        Me.txtS7_Grade.Name = "txtS7_Grade"
        Me.txtS7_Grade.ReadOnly = True
        Me.txtS7_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS7_Grade.TabIndex = 102
        Me.txtS7_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_Grade
        '
        Me.txtS6_Grade.BackColor = System.Drawing.Color.Silver
        Me.txtS6_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_Grade.Location = New System.Drawing.Point(413, 184)
        Me.txtS6_Grade.Name = "txtS6_Grade"
        Me.txtS6_Grade.ReadOnly = True
        Me.txtS6_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS6_Grade.TabIndex = 101
        Me.txtS6_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_Grade
        '
        Me.txtS5_Grade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS5_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_Grade.Location = New System.Drawing.Point(348, 184)
        Me.txtS5_Grade.Name = "txtS5_Grade"
        Me.txtS5_Grade.ReadOnly = True
        Me.txtS5_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS5_Grade.TabIndex = 100
        Me.txtS5_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_Grade
        '
        Me.txtS4_Grade.BackColor = System.Drawing.Color.Silver
        Me.txtS4_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_Grade.Location = New System.Drawing.Point(283, 184)
        Me.txtS4_Grade.Name = "txtS4_Grade"
        Me.txtS4_Grade.ReadOnly = True
        Me.txtS4_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS4_Grade.TabIndex = 99
        Me.txtS4_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_Grade
        '
        Me.txtS3_Grade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS3_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_Grade.Location = New System.Drawing.Point(218, 184)
        Me.txtS3_Grade.Name = "txtS3_Grade"
        Me.txtS3_Grade.ReadOnly = True
        Me.txtS3_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS3_Grade.TabIndex = 98
        Me.txtS3_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_Grade
        '
        Me.txtS2_Grade.BackColor = System.Drawing.Color.Silver
        Me.txtS2_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_Grade.Location = New System.Drawing.Point(153, 184)
        Me.txtS2_Grade.Name = "txtS2_Grade"
        Me.txtS2_Grade.ReadOnly = True
        Me.txtS2_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS2_Grade.TabIndex = 97
        Me.txtS2_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_Grade
        '
        Me.txtS1_Grade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS1_Grade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_Grade.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_Grade.Location = New System.Drawing.Point(88, 184)
        Me.txtS1_Grade.Name = "txtS1_Grade"
        Me.txtS1_Grade.ReadOnly = True
        Me.txtS1_Grade.Size = New System.Drawing.Size(64, 21)
        Me.txtS1_Grade.TabIndex = 96
        Me.txtS1_Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_Marks
        '
        Me.txtS12_Marks.BackColor = System.Drawing.Color.Silver
        Me.txtS12_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_Marks.Location = New System.Drawing.Point(811, 162)
        Me.txtS12_Marks.Name = "txtS12_Marks"
        Me.txtS12_Marks.ReadOnly = True
        Me.txtS12_Marks.Size = New System.Drawing.Size(68, 21)
        Me.txtS12_Marks.TabIndex = 95
        Me.txtS12_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_Marks
        '
        Me.txtS11_Marks.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS11_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_Marks.Location = New System.Drawing.Point(742, 162)
        Me.txtS11_Marks.Name = "txtS11_Marks"
        Me.txtS11_Marks.ReadOnly = True
        Me.txtS11_Marks.Size = New System.Drawing.Size(68, 21)
        Me.txtS11_Marks.TabIndex = 94
        Me.txtS11_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_Marks
        '
        Me.txtS10_Marks.BackColor = System.Drawing.Color.Silver
        Me.txtS10_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_Marks.Location = New System.Drawing.Point(673, 162)
        Me.txtS10_Marks.Name = "txtS10_Marks"
        Me.txtS10_Marks.ReadOnly = True
        Me.txtS10_Marks.Size = New System.Drawing.Size(68, 21)
        Me.txtS10_Marks.TabIndex = 93
        Me.txtS10_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_Marks
        '
        Me.txtS9_Marks.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS9_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_Marks.Location = New System.Drawing.Point(608, 162)
        Me.txtS9_Marks.Name = "txtS9_Marks"
        Me.txtS9_Marks.ReadOnly = True
        Me.txtS9_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS9_Marks.TabIndex = 92
        Me.txtS9_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_Marks
        '
        Me.txtS8_Marks.BackColor = System.Drawing.Color.Silver
        Me.txtS8_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_Marks.Location = New System.Drawing.Point(543, 162)
        Me.txtS8_Marks.Name = "txtS8_Marks"
        Me.txtS8_Marks.ReadOnly = True
        Me.txtS8_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS8_Marks.TabIndex = 91
        Me.txtS8_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_Marks
        '
        Me.txtS7_Marks.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS7_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_Marks.Location = New System.Drawing.Point(478, 162)
        Me.txtS7_Marks.Name = "txtS7_Marks"
        Me.txtS7_Marks.ReadOnly = True
        Me.txtS7_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS7_Marks.TabIndex = 90
        Me.txtS7_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_Marks
        '
        Me.txtS6_Marks.BackColor = System.Drawing.Color.Silver
        Me.txtS6_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_Marks.Location = New System.Drawing.Point(413, 162)
        Me.txtS6_Marks.Name = "txtS6_Marks"
        Me.txtS6_Marks.ReadOnly = True
        Me.txtS6_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS6_Marks.TabIndex = 89
        Me.txtS6_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_Marks
        '
        Me.txtS5_Marks.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS5_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_Marks.Location = New System.Drawing.Point(348, 162)
        Me.txtS5_Marks.Name = "txtS5_Marks"
        Me.txtS5_Marks.ReadOnly = True
        Me.txtS5_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS5_Marks.TabIndex = 88
        Me.txtS5_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_Marks
        '
        Me.txtS4_Marks.BackColor = System.Drawing.Color.Silver
        Me.txtS4_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_Marks.Location = New System.Drawing.Point(283, 162)
        Me.txtS4_Marks.Name = "txtS4_Marks"
        Me.txtS4_Marks.ReadOnly = True
        Me.txtS4_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS4_Marks.TabIndex = 87
        Me.txtS4_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_Marks
        '
        Me.txtS3_Marks.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS3_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_Marks.Location = New System.Drawing.Point(218, 162)
        Me.txtS3_Marks.Name = "txtS3_Marks"
        Me.txtS3_Marks.ReadOnly = True
        Me.txtS3_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS3_Marks.TabIndex = 86
        Me.txtS3_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_Marks
        '
        Me.txtS2_Marks.BackColor = System.Drawing.Color.Silver
        Me.txtS2_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_Marks.Location = New System.Drawing.Point(153, 162)
        Me.txtS2_Marks.Name = "txtS2_Marks"
        Me.txtS2_Marks.ReadOnly = True
        Me.txtS2_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS2_Marks.TabIndex = 85
        Me.txtS2_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_Marks
        '
        Me.txtS1_Marks.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS1_Marks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_Marks.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_Marks.Location = New System.Drawing.Point(88, 162)
        Me.txtS1_Marks.Name = "txtS1_Marks"
        Me.txtS1_Marks.ReadOnly = True
        Me.txtS1_Marks.Size = New System.Drawing.Size(64, 21)
        Me.txtS1_Marks.TabIndex = 84
        Me.txtS1_Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_ScoreB
        '
        Me.txtS12_ScoreB.BackColor = System.Drawing.Color.Silver
        Me.txtS12_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_ScoreB.Location = New System.Drawing.Point(845, 140)
        Me.txtS12_ScoreB.Name = "txtS12_ScoreB"
        Me.txtS12_ScoreB.ReadOnly = True
        Me.txtS12_ScoreB.Size = New System.Drawing.Size(34, 21)
        Me.txtS12_ScoreB.TabIndex = 23
        Me.txtS12_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_ScoreB
        '
        Me.txtS11_ScoreB.BackColor = System.Drawing.Color.DarkGray
        Me.txtS11_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_ScoreB.Location = New System.Drawing.Point(776, 140)
        Me.txtS11_ScoreB.Name = "txtS11_ScoreB"
        Me.txtS11_ScoreB.ReadOnly = True
        Me.txtS11_ScoreB.Size = New System.Drawing.Size(34, 21)
        Me.txtS11_ScoreB.TabIndex = 21
        Me.txtS11_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_ScoreB
        '
        Me.txtS10_ScoreB.BackColor = System.Drawing.Color.Silver
        Me.txtS10_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_ScoreB.Location = New System.Drawing.Point(707, 140)
        Me.txtS10_ScoreB.Name = "txtS10_ScoreB"
        Me.txtS10_ScoreB.ReadOnly = True
        Me.txtS10_ScoreB.Size = New System.Drawing.Size(34, 21)
        Me.txtS10_ScoreB.TabIndex = 19
        Me.txtS10_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_ScoreB
        '
        Me.txtS9_ScoreB.BackColor = System.Drawing.Color.DarkGray
        Me.txtS9_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_ScoreB.Location = New System.Drawing.Point(640, 140)
        Me.txtS9_ScoreB.Name = "txtS9_ScoreB"
        Me.txtS9_ScoreB.ReadOnly = True
        Me.txtS9_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS9_ScoreB.TabIndex = 17
        Me.txtS9_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_ScoreB
        '
        Me.txtS8_ScoreB.BackColor = System.Drawing.Color.Silver
        Me.txtS8_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_ScoreB.Location = New System.Drawing.Point(575, 140)
        Me.txtS8_ScoreB.Name = "txtS8_ScoreB"
        Me.txtS8_ScoreB.ReadOnly = True
        Me.txtS8_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS8_ScoreB.TabIndex = 15
        Me.txtS8_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_ScoreB
        '
        Me.txtS7_ScoreB.BackColor = System.Drawing.Color.DarkGray
        Me.txtS7_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_ScoreB.Location = New System.Drawing.Point(510, 140)
        Me.txtS7_ScoreB.Name = "txtS7_ScoreB"
        Me.txtS7_ScoreB.ReadOnly = True
        Me.txtS7_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS7_ScoreB.TabIndex = 13
        Me.txtS7_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_ScoreB
        '
        Me.txtS6_ScoreB.BackColor = System.Drawing.Color.Silver
        Me.txtS6_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_ScoreB.Location = New System.Drawing.Point(445, 140)
        Me.txtS6_ScoreB.Name = "txtS6_ScoreB"
        Me.txtS6_ScoreB.ReadOnly = True
        Me.txtS6_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS6_ScoreB.TabIndex = 11
        Me.txtS6_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_ScoreB
        '
        Me.txtS5_ScoreB.BackColor = System.Drawing.Color.DarkGray
        Me.txtS5_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_ScoreB.Location = New System.Drawing.Point(380, 140)
        Me.txtS5_ScoreB.Name = "txtS5_ScoreB"
        Me.txtS5_ScoreB.ReadOnly = True
        Me.txtS5_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS5_ScoreB.TabIndex = 9
        Me.txtS5_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_ScoreB
        '
        Me.txtS4_ScoreB.BackColor = System.Drawing.Color.Silver
        Me.txtS4_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_ScoreB.Location = New System.Drawing.Point(315, 140)
        Me.txtS4_ScoreB.Name = "txtS4_ScoreB"
        Me.txtS4_ScoreB.ReadOnly = True
        Me.txtS4_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS4_ScoreB.TabIndex = 7
        Me.txtS4_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_ScoreB
        '
        Me.txtS3_ScoreB.BackColor = System.Drawing.Color.DarkGray
        Me.txtS3_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_ScoreB.Location = New System.Drawing.Point(250, 140)
        Me.txtS3_ScoreB.Name = "txtS3_ScoreB"
        Me.txtS3_ScoreB.ReadOnly = True
        Me.txtS3_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS3_ScoreB.TabIndex = 5
        Me.txtS3_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_ScoreB
        '
        Me.txtS2_ScoreB.BackColor = System.Drawing.Color.Silver
        Me.txtS2_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_ScoreB.Location = New System.Drawing.Point(185, 140)
        Me.txtS2_ScoreB.Name = "txtS2_ScoreB"
        Me.txtS2_ScoreB.ReadOnly = True
        Me.txtS2_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS2_ScoreB.TabIndex = 3
        Me.txtS2_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_ScoreB
        '
        Me.txtS1_ScoreB.BackColor = System.Drawing.Color.DarkGray
        Me.txtS1_ScoreB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_ScoreB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_ScoreB.Location = New System.Drawing.Point(120, 140)
        Me.txtS1_ScoreB.Name = "txtS1_ScoreB"
        Me.txtS1_ScoreB.ReadOnly = True
        Me.txtS1_ScoreB.Size = New System.Drawing.Size(32, 21)
        Me.txtS1_ScoreB.TabIndex = 1
        Me.txtS1_ScoreB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_ScoreA
        '
        Me.txtS12_ScoreA.BackColor = System.Drawing.Color.Silver
        Me.txtS12_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_ScoreA.Location = New System.Drawing.Point(845, 118)
        Me.txtS12_ScoreA.Name = "txtS12_ScoreA"
        Me.txtS12_ScoreA.ReadOnly = True
        Me.txtS12_ScoreA.Size = New System.Drawing.Size(34, 21)
        Me.txtS12_ScoreA.TabIndex = 22
        Me.txtS12_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_ScoreA
        '
        Me.txtS11_ScoreA.BackColor = System.Drawing.Color.DarkGray
        Me.txtS11_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_ScoreA.Location = New System.Drawing.Point(776, 118)
        Me.txtS11_ScoreA.Name = "txtS11_ScoreA"
        Me.txtS11_ScoreA.ReadOnly = True
        Me.txtS11_ScoreA.Size = New System.Drawing.Size(34, 21)
        Me.txtS11_ScoreA.TabIndex = 20
        Me.txtS11_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_ScoreA
        '
        Me.txtS10_ScoreA.BackColor = System.Drawing.Color.Silver
        Me.txtS10_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_ScoreA.Location = New System.Drawing.Point(707, 118)
        Me.txtS10_ScoreA.Name = "txtS10_ScoreA"
        Me.txtS10_ScoreA.ReadOnly = True
        Me.txtS10_ScoreA.Size = New System.Drawing.Size(34, 21)
        Me.txtS10_ScoreA.TabIndex = 18
        Me.txtS10_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_ScoreA
        '
        Me.txtS9_ScoreA.BackColor = System.Drawing.Color.DarkGray
        Me.txtS9_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_ScoreA.Location = New System.Drawing.Point(640, 118)
        Me.txtS9_ScoreA.Name = "txtS9_ScoreA"
        Me.txtS9_ScoreA.ReadOnly = True
        Me.txtS9_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS9_ScoreA.TabIndex = 16
        Me.txtS9_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_ScoreA
        '
        Me.txtS8_ScoreA.BackColor = System.Drawing.Color.Silver
        Me.txtS8_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_ScoreA.Location = New System.Drawing.Point(575, 118)
        Me.txtS8_ScoreA.Name = "txtS8_ScoreA"
        Me.txtS8_ScoreA.ReadOnly = True
        Me.txtS8_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS8_ScoreA.TabIndex = 14
        Me.txtS8_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_ScoreA
        '
        Me.txtS7_ScoreA.BackColor = System.Drawing.Color.DarkGray
        Me.txtS7_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_ScoreA.Location = New System.Drawing.Point(510, 118)
        Me.txtS7_ScoreA.Name = "txtS7_ScoreA"
        Me.txtS7_ScoreA.ReadOnly = True
        Me.txtS7_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS7_ScoreA.TabIndex = 12
        Me.txtS7_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_ScoreA
        '
        Me.txtS6_ScoreA.BackColor = System.Drawing.Color.Silver
        Me.txtS6_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_ScoreA.Location = New System.Drawing.Point(445, 118)
        Me.txtS6_ScoreA.Name = "txtS6_ScoreA"
        Me.txtS6_ScoreA.ReadOnly = True
        Me.txtS6_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS6_ScoreA.TabIndex = 10
        Me.txtS6_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_ScoreA
        '
        Me.txtS5_ScoreA.BackColor = System.Drawing.Color.DarkGray
        Me.txtS5_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_ScoreA.Location = New System.Drawing.Point(380, 118)
        Me.txtS5_ScoreA.Name = "txtS5_ScoreA"
        Me.txtS5_ScoreA.ReadOnly = True
        Me.txtS5_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS5_ScoreA.TabIndex = 8
        Me.txtS5_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_ScoreA
        '
        Me.txtS4_ScoreA.BackColor = System.Drawing.Color.Silver
        Me.txtS4_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_ScoreA.Location = New System.Drawing.Point(315, 118)
        Me.txtS4_ScoreA.Name = "txtS4_ScoreA"
        Me.txtS4_ScoreA.ReadOnly = True
        Me.txtS4_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS4_ScoreA.TabIndex = 6
        Me.txtS4_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_ScoreA
        '
        Me.txtS3_ScoreA.BackColor = System.Drawing.Color.DarkGray
        Me.txtS3_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_ScoreA.Location = New System.Drawing.Point(250, 118)
        Me.txtS3_ScoreA.Name = "txtS3_ScoreA"
        Me.txtS3_ScoreA.ReadOnly = True
        Me.txtS3_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS3_ScoreA.TabIndex = 4
        Me.txtS3_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_ScoreA
        '
        Me.txtS2_ScoreA.BackColor = System.Drawing.Color.Silver
        Me.txtS2_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_ScoreA.Location = New System.Drawing.Point(185, 118)
        Me.txtS2_ScoreA.Name = "txtS2_ScoreA"
        Me.txtS2_ScoreA.ReadOnly = True
        Me.txtS2_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS2_ScoreA.TabIndex = 2
        Me.txtS2_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_ScoreA
        '
        Me.txtS1_ScoreA.BackColor = System.Drawing.Color.DarkGray
        Me.txtS1_ScoreA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_ScoreA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_ScoreA.Location = New System.Drawing.Point(120, 118)
        Me.txtS1_ScoreA.Name = "txtS1_ScoreA"
        Me.txtS1_ScoreA.ReadOnly = True
        Me.txtS1_ScoreA.Size = New System.Drawing.Size(32, 21)
        Me.txtS1_ScoreA.TabIndex = 0
        Me.txtS1_ScoreA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_Name
        '
        Me.txtS12_Name.BackColor = System.Drawing.Color.Silver
        Me.txtS12_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_Name.Location = New System.Drawing.Point(811, 96)
        Me.txtS12_Name.Name = "txtS12_Name"
        Me.txtS12_Name.ReadOnly = True
        Me.txtS12_Name.Size = New System.Drawing.Size(68, 21)
        Me.txtS12_Name.TabIndex = 59
        Me.txtS12_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_Name
        '
        Me.txtS11_Name.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS11_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_Name.Location = New System.Drawing.Point(742, 96)
        Me.txtS11_Name.Name = "txtS11_Name"
        Me.txtS11_Name.ReadOnly = True
        Me.txtS11_Name.Size = New System.Drawing.Size(68, 21)
        Me.txtS11_Name.TabIndex = 58
        Me.txtS11_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_Name
        '
        Me.txtS10_Name.BackColor = System.Drawing.Color.Silver
        Me.txtS10_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_Name.Location = New System.Drawing.Point(673, 96)
        Me.txtS10_Name.Name = "txtS10_Name"
        Me.txtS10_Name.ReadOnly = True
        Me.txtS10_Name.Size = New System.Drawing.Size(68, 21)
        Me.txtS10_Name.TabIndex = 57
        Me.txtS10_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_Name
        '
        Me.txtS9_Name.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS9_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_Name.Location = New System.Drawing.Point(608, 96)
        Me.txtS9_Name.Name = "txtS9_Name"
        Me.txtS9_Name.ReadOnly = True
        Me.txtS9_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS9_Name.TabIndex = 56
        Me.txtS9_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_Name
        '
        Me.txtS8_Name.BackColor = System.Drawing.Color.Silver
        Me.txtS8_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_Name.Location = New System.Drawing.Point(543, 96)
        Me.txtS8_Name.Name = "txtS8_Name"
        Me.txtS8_Name.ReadOnly = True
        Me.txtS8_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS8_Name.TabIndex = 55
        Me.txtS8_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_Name
        '
        Me.txtS7_Name.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS7_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_Name.Location = New System.Drawing.Point(478, 96)
        Me.txtS7_Name.Name = "txtS7_Name"
        Me.txtS7_Name.ReadOnly = True
        Me.txtS7_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS7_Name.TabIndex = 54
        Me.txtS7_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_Name
        '
        Me.txtS6_Name.BackColor = System.Drawing.Color.Silver
        Me.txtS6_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_Name.Location = New System.Drawing.Point(413, 96)
        Me.txtS6_Name.Name = "txtS6_Name"
        Me.txtS6_Name.ReadOnly = True
        Me.txtS6_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS6_Name.TabIndex = 53
        Me.txtS6_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_Name
        '
        Me.txtS5_Name.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS5_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_Name.Location = New System.Drawing.Point(348, 96)
        Me.txtS5_Name.Name = "txtS5_Name"
        Me.txtS5_Name.ReadOnly = True
        Me.txtS5_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS5_Name.TabIndex = 52
        Me.txtS5_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_Name
        '
        Me.txtS4_Name.BackColor = System.Drawing.Color.Silver
        Me.txtS4_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_Name.Location = New System.Drawing.Point(283, 96)
        Me.txtS4_Name.Name = "txtS4_Name"
        Me.txtS4_Name.ReadOnly = True
        Me.txtS4_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS4_Name.TabIndex = 51
        Me.txtS4_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_Name
        '
        Me.txtS3_Name.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS3_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_Name.Location = New System.Drawing.Point(218, 96)
        Me.txtS3_Name.Name = "txtS3_Name"
        Me.txtS3_Name.ReadOnly = True
        Me.txtS3_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS3_Name.TabIndex = 50
        Me.txtS3_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_Name
        '
        Me.txtS2_Name.BackColor = System.Drawing.Color.Silver
        Me.txtS2_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_Name.Location = New System.Drawing.Point(153, 96)
        Me.txtS2_Name.Name = "txtS2_Name"
        Me.txtS2_Name.ReadOnly = True
        Me.txtS2_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS2_Name.TabIndex = 49
        Me.txtS2_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_Name
        '
        Me.txtS1_Name.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS1_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_Name.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_Name.Location = New System.Drawing.Point(88, 96)
        Me.txtS1_Name.Name = "txtS1_Name"
        Me.txtS1_Name.ReadOnly = True
        Me.txtS1_Name.Size = New System.Drawing.Size(64, 21)
        Me.txtS1_Name.TabIndex = 48
        Me.txtS1_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_Position
        '
        Me.txtS12_Position.BackColor = System.Drawing.Color.Silver
        Me.txtS12_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_Position.Location = New System.Drawing.Point(811, 228)
        Me.txtS12_Position.Name = "txtS12_Position"
        Me.txtS12_Position.ReadOnly = True
        Me.txtS12_Position.Size = New System.Drawing.Size(68, 21)
        Me.txtS12_Position.TabIndex = 47
        Me.txtS12_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_Position
        '
        Me.txtS11_Position.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtS11_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_Position.Location = New System.Drawing.Point(742, 228)
        Me.txtS11_Position.Name = "txtS11_Position"
        Me.txtS11_Position.ReadOnly = True
        Me.txtS11_Position.Size = New System.Drawing.Size(68, 21)
        Me.txtS11_Position.TabIndex = 46
        Me.txtS11_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_Position
        '
        Me.txtS10_Position.BackColor = System.Drawing.Color.Silver
        Me.txtS10_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_Position.Location = New System.Drawing.Point(673, 228)
        Me.txtS10_Position.Name = "txtS10_Position"
        Me.txtS10_Position.ReadOnly = True
        Me.txtS10_Position.Size = New System.Drawing.Size(68, 21)
        Me.txtS10_Position.TabIndex = 45
        Me.txtS10_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_Position
        '
        Me.txtS9_Position.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtS9_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_Position.Location = New System.Drawing.Point(608, 228)
        Me.txtS9_Position.Name = "txtS9_Position"
        Me.txtS9_Position.ReadOnly = True
        Me.txtS9_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS9_Position.TabIndex = 44
        Me.txtS9_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_Position
        '
        Me.txtS8_Position.BackColor = System.Drawing.Color.Silver
        Me.txtS8_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_Position.Location = New System.Drawing.Point(543, 228)
        Me.txtS8_Position.Name = "txtS8_Position"
        Me.txtS8_Position.ReadOnly = True
        Me.txtS8_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS8_Position.TabIndex = 43
        Me.txtS8_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_Position
        '
        Me.txtS7_Position.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtS7_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_Position.Location = New System.Drawing.Point(478, 228)
        Me.txtS7_Position.Name = "txtS7_Position"
        Me.txtS7_Position.ReadOnly = True
        Me.txtS7_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS7_Position.TabIndex = 42
        Me.txtS7_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_Position
        '
        Me.txtS6_Position.BackColor = System.Drawing.Color.Silver
        Me.txtS6_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_Position.Location = New System.Drawing.Point(413, 228)
        Me.txtS6_Position.Name = "txtS6_Position"
        Me.txtS6_Position.ReadOnly = True
        Me.txtS6_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS6_Position.TabIndex = 41
        Me.txtS6_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_Position
        '
        Me.txtS5_Position.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtS5_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_Position.Location = New System.Drawing.Point(348, 228)
        Me.txtS5_Position.Name = "txtS5_Position"
        Me.txtS5_Position.ReadOnly = True
        Me.txtS5_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS5_Position.TabIndex = 40
        Me.txtS5_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_Position
        '
        Me.txtS4_Position.BackColor = System.Drawing.Color.Silver
        Me.txtS4_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_Position.Location = New System.Drawing.Point(283, 228)
        Me.txtS4_Position.Name = "txtS4_Position"
        Me.txtS4_Position.ReadOnly = True
        Me.txtS4_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS4_Position.TabIndex = 39
        Me.txtS4_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_Position
        '
        Me.txtS3_Position.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtS3_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_Position.Location = New System.Drawing.Point(218, 228)
        Me.txtS3_Position.Name = "txtS3_Position"
        Me.txtS3_Position.ReadOnly = True
        Me.txtS3_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS3_Position.TabIndex = 38
        Me.txtS3_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_Position
        '
        Me.txtS2_Position.BackColor = System.Drawing.Color.Silver
        Me.txtS2_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_Position.Location = New System.Drawing.Point(153, 228)
        Me.txtS2_Position.Name = "txtS2_Position"
        Me.txtS2_Position.ReadOnly = True
        Me.txtS2_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS2_Position.TabIndex = 37
        Me.txtS2_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_Position
        '
        Me.txtS1_Position.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtS1_Position.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_Position.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_Position.Location = New System.Drawing.Point(88, 228)
        Me.txtS1_Position.Name = "txtS1_Position"
        Me.txtS1_Position.ReadOnly = True
        Me.txtS1_Position.Size = New System.Drawing.Size(64, 21)
        Me.txtS1_Position.TabIndex = 36
        Me.txtS1_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12_Code
        '
        Me.txtS12_Code.BackColor = System.Drawing.Color.Silver
        Me.txtS12_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS12_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS12_Code.Location = New System.Drawing.Point(811, 74)
        Me.txtS12_Code.Name = "txtS12_Code"
        Me.txtS12_Code.ReadOnly = True
        Me.txtS12_Code.Size = New System.Drawing.Size(68, 21)
        Me.txtS12_Code.TabIndex = 35
        Me.txtS12_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11_Code
        '
        Me.txtS11_Code.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS11_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS11_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS11_Code.Location = New System.Drawing.Point(742, 74)
        Me.txtS11_Code.Name = "txtS11_Code"
        Me.txtS11_Code.ReadOnly = True
        Me.txtS11_Code.Size = New System.Drawing.Size(68, 21)
        Me.txtS11_Code.TabIndex = 34
        Me.txtS11_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS10_Code
        '
        Me.txtS10_Code.BackColor = System.Drawing.Color.Silver
        Me.txtS10_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS10_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS10_Code.Location = New System.Drawing.Point(673, 74)
        Me.txtS10_Code.Name = "txtS10_Code"
        Me.txtS10_Code.ReadOnly = True
        Me.txtS10_Code.Size = New System.Drawing.Size(68, 21)
        Me.txtS10_Code.TabIndex = 33
        Me.txtS10_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS9_Code
        '
        Me.txtS9_Code.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS9_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS9_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS9_Code.Location = New System.Drawing.Point(608, 74)
        Me.txtS9_Code.Name = "txtS9_Code"
        Me.txtS9_Code.ReadOnly = True
        Me.txtS9_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS9_Code.TabIndex = 32
        Me.txtS9_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS8_Code
        '
        Me.txtS8_Code.BackColor = System.Drawing.Color.Silver
        Me.txtS8_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS8_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS8_Code.Location = New System.Drawing.Point(543, 74)
        Me.txtS8_Code.Name = "txtS8_Code"
        Me.txtS8_Code.ReadOnly = True
        Me.txtS8_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS8_Code.TabIndex = 31
        Me.txtS8_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7_Code
        '
        Me.txtS7_Code.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS7_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS7_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS7_Code.Location = New System.Drawing.Point(478, 74)
        Me.txtS7_Code.Name = "txtS7_Code"
        Me.txtS7_Code.ReadOnly = True
        Me.txtS7_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS7_Code.TabIndex = 30
        Me.txtS7_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6_Code
        '
        Me.txtS6_Code.BackColor = System.Drawing.Color.Silver
        Me.txtS6_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS6_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS6_Code.Location = New System.Drawing.Point(413, 74)
        Me.txtS6_Code.Name = "txtS6_Code"
        Me.txtS6_Code.ReadOnly = True
        Me.txtS6_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS6_Code.TabIndex = 29
        Me.txtS6_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5_Code
        '
        Me.txtS5_Code.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS5_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS5_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS5_Code.Location = New System.Drawing.Point(348, 74)
        Me.txtS5_Code.Name = "txtS5_Code"
        Me.txtS5_Code.ReadOnly = True
        Me.txtS5_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS5_Code.TabIndex = 28
        Me.txtS5_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4_Code
        '
        Me.txtS4_Code.BackColor = System.Drawing.Color.Silver
        Me.txtS4_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS4_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS4_Code.Location = New System.Drawing.Point(283, 74)
        Me.txtS4_Code.Name = "txtS4_Code"
        Me.txtS4_Code.ReadOnly = True
        Me.txtS4_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS4_Code.TabIndex = 27
        Me.txtS4_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3_Code
        '
        Me.txtS3_Code.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS3_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS3_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS3_Code.Location = New System.Drawing.Point(218, 74)
        Me.txtS3_Code.Name = "txtS3_Code"
        Me.txtS3_Code.ReadOnly = True
        Me.txtS3_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS3_Code.TabIndex = 26
        Me.txtS3_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2_Code
        '
        Me.txtS2_Code.BackColor = System.Drawing.Color.Silver
        Me.txtS2_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS2_Code.Location = New System.Drawing.Point(153, 74)
        Me.txtS2_Code.Name = "txtS2_Code"
        Me.txtS2_Code.ReadOnly = True
        Me.txtS2_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS2_Code.TabIndex = 25
        Me.txtS2_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1_Code
        '
        Me.txtS1_Code.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS1_Code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1_Code.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtS1_Code.Location = New System.Drawing.Point(88, 74)
        Me.txtS1_Code.Name = "txtS1_Code"
        Me.txtS1_Code.ReadOnly = True
        Me.txtS1_Code.Size = New System.Drawing.Size(64, 21)
        Me.txtS1_Code.TabIndex = 24
        Me.txtS1_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(246, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "AY"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipAss.SetToolTip(Me.Label11, "Academic Year")
        '
        'cmbAY
        '
        Me.cmbAY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAY.Enabled = False
        Me.cmbAY.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAY.FormattingEnabled = True
        Me.cmbAY.ItemHeight = 14
        Me.cmbAY.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "-------------", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030", "-------------", "2030-2031", "2031-2032", "2032-2033", "2033-2034", "2034-2035", "2035-2036", "2036-2037", "2037-2038", "2038-2039", "2039-2040", "-------------"})
        Me.cmbAY.Location = New System.Drawing.Point(189, 33)
        Me.cmbAY.Name = "cmbAY"
        Me.cmbAY.Size = New System.Drawing.Size(79, 22)
        Me.cmbAY.TabIndex = 27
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
        Me.cmdStudent.UseVisualStyleBackColor = True
        '
        'txtDemotionClass
        '
        Me.txtDemotionClass.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDemotionClass.ForeColor = System.Drawing.Color.Maroon
        Me.txtDemotionClass.Location = New System.Drawing.Point(398, 34)
        Me.txtDemotionClass.Name = "txtDemotionClass"
        Me.txtDemotionClass.ReadOnly = True
        Me.txtDemotionClass.Size = New System.Drawing.Size(202, 21)
        Me.txtDemotionClass.TabIndex = 25
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(345, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Demoted"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPromotionClass
        '
        Me.txtPromotionClass.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPromotionClass.ForeColor = System.Drawing.Color.Maroon
        Me.txtPromotionClass.Location = New System.Drawing.Point(398, 7)
        Me.txtPromotionClass.Name = "txtPromotionClass"
        Me.txtPromotionClass.ReadOnly = True
        Me.txtPromotionClass.Size = New System.Drawing.Size(202, 21)
        Me.txtPromotionClass.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(343, 11)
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
        'cmdLookupStudent
        '
        Me.cmdLookupStudent.BackColor = System.Drawing.Color.Lavender
        Me.cmdLookupStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupStudent.Location = New System.Drawing.Point(853, 6)
        Me.cmdLookupStudent.Name = "cmdLookupStudent"
        Me.cmdLookupStudent.Size = New System.Drawing.Size(25, 22)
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
        Me.Label35.Location = New System.Drawing.Point(307, 38)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Days"
        '
        'txtExpectedAttendance
        '
        Me.txtExpectedAttendance.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtExpectedAttendance.Location = New System.Drawing.Point(269, 34)
        Me.txtExpectedAttendance.Name = "txtExpectedAttendance"
        Me.txtExpectedAttendance.ReadOnly = True
        Me.txtExpectedAttendance.Size = New System.Drawing.Size(73, 21)
        Me.txtExpectedAttendance.TabIndex = 13
        '
        'cmbClassCode
        '
        Me.cmbClassCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClassCode.Enabled = False
        Me.cmbClassCode.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClassCode.FormattingEnabled = True
        Me.cmbClassCode.Location = New System.Drawing.Point(104, 33)
        Me.cmbClassCode.Name = "cmbClassCode"
        Me.cmbClassCode.Size = New System.Drawing.Size(85, 22)
        Me.cmbClassCode.TabIndex = 6
        '
        'txtEnrolledNo
        '
        Me.txtEnrolledNo.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtEnrolledNo.Location = New System.Drawing.Point(718, 34)
        Me.txtEnrolledNo.Name = "txtEnrolledNo"
        Me.txtEnrolledNo.ReadOnly = True
        Me.txtEnrolledNo.Size = New System.Drawing.Size(80, 21)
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
        Me.Label2.Location = New System.Drawing.Point(290, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Subjects"
        '
        'txtNoSubjects
        '
        Me.txtNoSubjects.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtNoSubjects.ForeColor = System.Drawing.Color.Maroon
        Me.txtNoSubjects.Location = New System.Drawing.Point(269, 7)
        Me.txtNoSubjects.Name = "txtNoSubjects"
        Me.txtNoSubjects.ReadOnly = True
        Me.txtNoSubjects.Size = New System.Drawing.Size(73, 21)
        Me.txtNoSubjects.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Term"
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.Lavender
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Location = New System.Drawing.Point(190, 6)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(25, 22)
        Me.cmdLookupTerm.TabIndex = 1
        Me.ToolTipAss.SetToolTip(Me.cmdLookupTerm, "Search for Class Term")
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(104, 6)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(85, 22)
        Me.cmbTermCode.TabIndex = 0
        '
        'txtNoStudents
        '
        Me.txtNoStudents.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtNoStudents.ForeColor = System.Drawing.Color.Maroon
        Me.txtNoStudents.Location = New System.Drawing.Point(799, 34)
        Me.txtNoStudents.Name = "txtNoStudents"
        Me.txtNoStudents.ReadOnly = True
        Me.txtNoStudents.Size = New System.Drawing.Size(79, 21)
        Me.txtNoStudents.TabIndex = 5
        '
        'cmbStudent
        '
        Me.cmbStudent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStudent.Font = New System.Drawing.Font("Maiandra GD", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbStudent.FormattingEnabled = True
        Me.cmbStudent.Location = New System.Drawing.Point(718, 6)
        Me.cmbStudent.Name = "cmbStudent"
        Me.cmbStudent.Size = New System.Drawing.Size(134, 22)
        Me.cmbStudent.TabIndex = 3
        '
        'dateCreated
        '
        Me.dateCreated.CustomFormat = "dd/MM/yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(113, 38)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(86, 21)
        Me.dateCreated.TabIndex = 43
        '
        'txtAttendance
        '
        Me.txtAttendance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtAttendance.FormattingEnabled = True
        Me.txtAttendance.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90"})
        Me.txtAttendance.Location = New System.Drawing.Point(54, 21)
        Me.txtAttendance.Name = "txtAttendance"
        Me.txtAttendance.Size = New System.Drawing.Size(81, 21)
        Me.txtAttendance.TabIndex = 2
        '
        'cmbNextClass
        '
        Me.cmbNextClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNextClass.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNextClass.FormattingEnabled = True
        Me.cmbNextClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbNextClass.Location = New System.Drawing.Point(352, 59)
        Me.cmbNextClass.Name = "cmbNextClass"
        Me.cmbNextClass.Size = New System.Drawing.Size(204, 21)
        Me.cmbNextClass.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(351, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Next Class"
        '
        'cmdOpenHeadMasterRemark
        '
        Me.cmdOpenHeadMasterRemark.BackColor = System.Drawing.Color.Silver
        Me.cmdOpenHeadMasterRemark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOpenHeadMasterRemark.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpenHeadMasterRemark.ForeColor = System.Drawing.Color.Teal
        Me.cmdOpenHeadMasterRemark.Location = New System.Drawing.Point(858, 59)
        Me.cmdOpenHeadMasterRemark.Name = "cmdOpenHeadMasterRemark"
        Me.cmdOpenHeadMasterRemark.Size = New System.Drawing.Size(21, 20)
        Me.cmdOpenHeadMasterRemark.TabIndex = 14
        Me.cmdOpenHeadMasterRemark.UseVisualStyleBackColor = False
        '
        'cmdOpenTeacherRemark
        '
        Me.cmdOpenTeacherRemark.BackColor = System.Drawing.Color.Silver
        Me.cmdOpenTeacherRemark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOpenTeacherRemark.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpenTeacherRemark.ForeColor = System.Drawing.Color.Teal
        Me.cmdOpenTeacherRemark.Location = New System.Drawing.Point(858, 21)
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
        Me.txtHeadmasterRemarks.Location = New System.Drawing.Point(580, 59)
        Me.txtHeadmasterRemarks.Name = "txtHeadmasterRemarks"
        Me.txtHeadmasterRemarks.Size = New System.Drawing.Size(274, 21)
        Me.txtHeadmasterRemarks.TabIndex = 13
        '
        'txtTeacherRemarks
        '
        Me.txtTeacherRemarks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtTeacherRemarks.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeacherRemarks.FormattingEnabled = True
        Me.txtTeacherRemarks.Location = New System.Drawing.Point(580, 21)
        Me.txtTeacherRemarks.Name = "txtTeacherRemarks"
        Me.txtTeacherRemarks.Size = New System.Drawing.Size(274, 21)
        Me.txtTeacherRemarks.TabIndex = 11
        '
        'cmdLookupSubjectInterest
        '
        Me.cmdLookupSubjectInterest.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupSubjectInterest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupSubjectInterest.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupSubjectInterest.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupSubjectInterest.Location = New System.Drawing.Point(557, 21)
        Me.cmdLookupSubjectInterest.Name = "cmdLookupSubjectInterest"
        Me.cmdLookupSubjectInterest.Size = New System.Drawing.Size(21, 20)
        Me.cmdLookupSubjectInterest.TabIndex = 9
        Me.ToolTipAss.SetToolTip(Me.cmdLookupSubjectInterest, "Look up for Student's Interest")
        Me.cmdLookupSubjectInterest.UseVisualStyleBackColor = False
        '
        'cmdLookupConduct
        '
        Me.cmdLookupConduct.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupConduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupConduct.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupConduct.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupConduct.Location = New System.Drawing.Point(328, 21)
        Me.cmdLookupConduct.Name = "cmdLookupConduct"
        Me.cmdLookupConduct.Size = New System.Drawing.Size(21, 20)
        Me.cmdLookupConduct.TabIndex = 5
        Me.ToolTipAss.SetToolTip(Me.cmdLookupConduct, "Look up for Student's Conduct or Enter a different one")
        Me.cmdLookupConduct.UseVisualStyleBackColor = False
        '
        'cmdLookupAttitude
        '
        Me.cmdLookupAttitude.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupAttitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupAttitude.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupAttitude.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupAttitude.Location = New System.Drawing.Point(328, 59)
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
        Me.cmbInterest.Location = New System.Drawing.Point(352, 21)
        Me.cmbInterest.Name = "cmbInterest"
        Me.cmbInterest.Size = New System.Drawing.Size(204, 21)
        Me.cmbInterest.TabIndex = 8
        '
        'cmbAttitude
        '
        Me.cmbAttitude.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttitude.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAttitude.FormattingEnabled = True
        Me.cmbAttitude.Location = New System.Drawing.Point(136, 59)
        Me.cmbAttitude.Name = "cmbAttitude"
        Me.cmbAttitude.Size = New System.Drawing.Size(190, 21)
        Me.cmbAttitude.TabIndex = 6
        '
        'cmbConduct
        '
        Me.cmbConduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConduct.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConduct.FormattingEnabled = True
        Me.cmbConduct.Location = New System.Drawing.Point(136, 21)
        Me.cmbConduct.Name = "cmbConduct"
        Me.cmbConduct.Size = New System.Drawing.Size(190, 21)
        Me.cmbConduct.TabIndex = 4
        '
        'cmbPromoted
        '
        Me.cmbPromoted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPromoted.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPromoted.FormattingEnabled = True
        Me.cmbPromoted.Items.AddRange(New Object() {"", "Promoted", "Repeated", "Demoted", "Pending", "Terminal", "Discretion"})
        Me.cmbPromoted.Location = New System.Drawing.Point(54, 59)
        Me.cmbPromoted.Name = "cmbPromoted"
        Me.cmbPromoted.Size = New System.Drawing.Size(81, 21)
        Me.cmbPromoted.TabIndex = 3
        '
        'txtAggregate
        '
        Me.txtAggregate.BackColor = System.Drawing.Color.Silver
        Me.txtAggregate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAggregate.ForeColor = System.Drawing.Color.Maroon
        Me.txtAggregate.Location = New System.Drawing.Point(6, 59)
        Me.txtAggregate.Name = "txtAggregate"
        Me.txtAggregate.ReadOnly = True
        Me.txtAggregate.Size = New System.Drawing.Size(47, 21)
        Me.txtAggregate.TabIndex = 1
        Me.txtAggregate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition
        '
        Me.txtPosition.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.txtPosition.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosition.ForeColor = System.Drawing.Color.Maroon
        Me.txtPosition.Location = New System.Drawing.Point(5, 21)
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.ReadOnly = True
        Me.txtPosition.Size = New System.Drawing.Size(47, 21)
        Me.txtPosition.TabIndex = 0
        Me.txtPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(578, 43)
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
        Me.Label34.Location = New System.Drawing.Point(578, 4)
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
        Me.Label30.Location = New System.Drawing.Point(349, 4)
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
        Me.Label31.Location = New System.Drawing.Point(136, 43)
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
        Me.Label32.Location = New System.Drawing.Point(135, 4)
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
        Me.Label24.Location = New System.Drawing.Point(54, 43)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(54, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Promoted"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Location = New System.Drawing.Point(54, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 13)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Attendance"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(3, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Aggregate"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(3, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "Position"
        '
        'txtUserID
        '
        Me.txtUserID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.Location = New System.Drawing.Point(8, 38)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(98, 21)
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
        Me.cmdClose.BackColor = System.Drawing.Color.Silver
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(824, 523)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(73, 24)
        Me.cmdClose.TabIndex = 9
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.Color.Silver
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(749, 523)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(73, 24)
        Me.cmdDelete.TabIndex = 8
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Silver
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(675, 523)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(73, 24)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'cmdPreviewTerminalReport
        '
        Me.cmdPreviewTerminalReport.BackColor = System.Drawing.Color.Silver
        Me.cmdPreviewTerminalReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPreviewTerminalReport.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreviewTerminalReport.ForeColor = System.Drawing.Color.Teal
        Me.cmdPreviewTerminalReport.Location = New System.Drawing.Point(529, 523)
        Me.cmdPreviewTerminalReport.Name = "cmdPreviewTerminalReport"
        Me.cmdPreviewTerminalReport.Size = New System.Drawing.Size(145, 24)
        Me.cmdPreviewTerminalReport.TabIndex = 10
        Me.cmdPreviewTerminalReport.Text = "Cypher &Terminal Report"
        Me.cmdPreviewTerminalReport.UseVisualStyleBackColor = False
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
        Me.cmdNext.BackColor = System.Drawing.Color.Silver
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.Color.Teal
        Me.cmdNext.Location = New System.Drawing.Point(455, 523)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(73, 24)
        Me.cmdNext.TabIndex = 16
        Me.cmdNext.Text = "Ne&xt |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.Color.Silver
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.Teal
        Me.cmdBack.Location = New System.Drawing.Point(381, 523)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(73, 24)
        Me.cmdBack.TabIndex = 15
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'bgWorker
        '
        Me.bgWorker.WorkerReportsProgress = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Teal
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(814, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(63, 68)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 171
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtS12_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS11_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS10_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS9_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS8_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS7_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS6_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS5_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS4_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS3_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS2_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS1_RawScoreB)
        Me.Panel1.Controls.Add(Me.txtS12_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS11_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS10_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS9_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS8_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS7_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS6_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS5_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS4_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS3_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS2_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtS1_RawScoreA)
        Me.Panel1.Controls.Add(Me.txtClass)
        Me.Panel1.Controls.Add(Me.txtTerm)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.dateNextTerm)
        Me.Panel1.Controls.Add(Me.cmdStatus)
        Me.Panel1.Controls.Add(Me.cmdStudentName)
        Me.Panel1.Controls.Add(Me.cmdNew)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.txtS1_Code)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.txtS2_Code)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.txtS3_Code)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.txtS4_Code)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.txtS5_Code)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.txtS6_Code)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.txtS7_Code)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.txtS8_Code)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.txtS9_Code)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.txtS10_Code)
        Me.Panel1.Controls.Add(Me.txtS12_Remark)
        Me.Panel1.Controls.Add(Me.txtS11_Code)
        Me.Panel1.Controls.Add(Me.txtS11_Remark)
        Me.Panel1.Controls.Add(Me.txtS12_Code)
        Me.Panel1.Controls.Add(Me.txtS10_Remark)
        Me.Panel1.Controls.Add(Me.txtS1_Position)
        Me.Panel1.Controls.Add(Me.txtS9_Remark)
        Me.Panel1.Controls.Add(Me.txtS2_Position)
        Me.Panel1.Controls.Add(Me.txtS8_Remark)
        Me.Panel1.Controls.Add(Me.txtS3_Position)
        Me.Panel1.Controls.Add(Me.txtS7_Remark)
        Me.Panel1.Controls.Add(Me.txtS4_Position)
        Me.Panel1.Controls.Add(Me.txtS6_Remark)
        Me.Panel1.Controls.Add(Me.txtS5_Position)
        Me.Panel1.Controls.Add(Me.txtS5_Remark)
        Me.Panel1.Controls.Add(Me.txtS6_Position)
        Me.Panel1.Controls.Add(Me.txtS4_Remark)
        Me.Panel1.Controls.Add(Me.txtS7_Position)
        Me.Panel1.Controls.Add(Me.txtS3_Remark)
        Me.Panel1.Controls.Add(Me.txtS8_Position)
        Me.Panel1.Controls.Add(Me.txtS2_Remark)
        Me.Panel1.Controls.Add(Me.txtS9_Position)
        Me.Panel1.Controls.Add(Me.txtS1_Remark)
        Me.Panel1.Controls.Add(Me.txtS10_Position)
        Me.Panel1.Controls.Add(Me.txtS12_Grade)
        Me.Panel1.Controls.Add(Me.txtS11_Position)
        Me.Panel1.Controls.Add(Me.txtS11_Grade)
        Me.Panel1.Controls.Add(Me.txtS12_Position)
        Me.Panel1.Controls.Add(Me.txtS10_Grade)
        Me.Panel1.Controls.Add(Me.txtS1_Name)
        Me.Panel1.Controls.Add(Me.txtS9_Grade)
        Me.Panel1.Controls.Add(Me.txtS2_Name)
        Me.Panel1.Controls.Add(Me.txtS8_Grade)
        Me.Panel1.Controls.Add(Me.txtS3_Name)
        Me.Panel1.Controls.Add(Me.txtS7_Grade)
        Me.Panel1.Controls.Add(Me.txtS4_Name)
        Me.Panel1.Controls.Add(Me.txtS6_Grade)
        Me.Panel1.Controls.Add(Me.txtS5_Name)
        Me.Panel1.Controls.Add(Me.txtS5_Grade)
        Me.Panel1.Controls.Add(Me.txtS6_Name)
        Me.Panel1.Controls.Add(Me.txtS4_Grade)
        Me.Panel1.Controls.Add(Me.txtS7_Name)
        Me.Panel1.Controls.Add(Me.txtS3_Grade)
        Me.Panel1.Controls.Add(Me.txtS8_Name)
        Me.Panel1.Controls.Add(Me.txtS2_Grade)
        Me.Panel1.Controls.Add(Me.txtS9_Name)
        Me.Panel1.Controls.Add(Me.txtS1_Grade)
        Me.Panel1.Controls.Add(Me.txtS10_Name)
        Me.Panel1.Controls.Add(Me.txtS12_Marks)
        Me.Panel1.Controls.Add(Me.txtS11_Name)
        Me.Panel1.Controls.Add(Me.txtS11_Marks)
        Me.Panel1.Controls.Add(Me.txtS12_Name)
        Me.Panel1.Controls.Add(Me.txtS10_Marks)
        Me.Panel1.Controls.Add(Me.txtS1_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS9_Marks)
        Me.Panel1.Controls.Add(Me.txtS2_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS8_Marks)
        Me.Panel1.Controls.Add(Me.txtS3_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS7_Marks)
        Me.Panel1.Controls.Add(Me.txtS4_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS6_Marks)
        Me.Panel1.Controls.Add(Me.txtS5_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS5_Marks)
        Me.Panel1.Controls.Add(Me.txtS6_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS4_Marks)
        Me.Panel1.Controls.Add(Me.txtS7_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS3_Marks)
        Me.Panel1.Controls.Add(Me.txtS8_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS2_Marks)
        Me.Panel1.Controls.Add(Me.txtS9_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS1_Marks)
        Me.Panel1.Controls.Add(Me.txtS10_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS12_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS11_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS11_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS12_ScoreA)
        Me.Panel1.Controls.Add(Me.txtS10_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS1_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS9_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS2_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS8_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS3_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS7_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS4_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS6_ScoreB)
        Me.Panel1.Controls.Add(Me.txtS5_ScoreB)
        Me.Panel1.Location = New System.Drawing.Point(12, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(884, 254)
        Me.Panel1.TabIndex = 172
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
        Me.Panel2.Location = New System.Drawing.Point(12, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(884, 61)
        Me.Panel2.TabIndex = 173
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.Controls.Add(Me.txtAttendance)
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
        Me.Panel3.Controls.Add(Me.txtAggregate)
        Me.Panel3.Controls.Add(Me.txtPosition)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Location = New System.Drawing.Point(12, 333)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(884, 88)
        Me.Panel3.TabIndex = 174
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Lavender
        Me.Panel4.Controls.Add(Me.picStudent)
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.lblStudentInfo)
        Me.Panel4.Controls.Add(Me.lblNoAssessment)
        Me.Panel4.Controls.Add(Me.chkNoClassPostions)
        Me.Panel4.Controls.Add(Me.chkNoAggregate)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.timeCreated)
        Me.Panel4.Controls.Add(Me.txtUserID)
        Me.Panel4.Controls.Add(Me.dateCreated)
        Me.Panel4.Location = New System.Drawing.Point(12, 424)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(884, 82)
        Me.Panel4.TabIndex = 175
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Location = New System.Drawing.Point(8, 526)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(180, 20)
        Me.Label40.TabIndex = 176
        Me.Label40.Text = "STUDENTS' ASSESSMENT"
        '
        'frmAssessment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(908, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdPreviewTerminalReport)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.myProgressBar)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAssessment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
