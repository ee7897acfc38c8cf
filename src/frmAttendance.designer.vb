<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttendance
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttendance))
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.cmdSettings = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.cmbTotalTermWeeks = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.dateTermEnd = New System.Windows.Forms.DateTimePicker
        Me.cmdMoreDetails = New System.Windows.Forms.Button
        Me.cmdSummary = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.dateCreated = New System.Windows.Forms.DateTimePicker
        Me.Label70 = New System.Windows.Forms.Label
        Me.timeCreated = New System.Windows.Forms.DateTimePicker
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.cmdLookup = New System.Windows.Forms.Button
        Me.cmdEStudents = New System.Windows.Forms.Button
        Me.listboxES_Name = New System.Windows.Forms.ListBox
        Me.listboxES_ID = New System.Windows.Forms.ListBox
        Me.cmdStudentCordinator = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabStudentInfo = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.dateExit = New System.Windows.Forms.DateTimePicker
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblReg = New System.Windows.Forms.Label
        Me.cmbQuitSchool = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.cmbAdmissionTerm = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cmbAdmissionYear = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.dateAdmisstionDate = New System.Windows.Forms.DateTimePicker
        Me.pic_Student2 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbNationality = New System.Windows.Forms.ComboBox
        Me.txtFullName = New System.Windows.Forms.TextBox
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.dateDOB = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tabFather = New System.Windows.Forms.TabPage
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPostalF = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtResidentialF = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtNameF = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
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
        Me.tabMother = New System.Windows.Forms.TabPage
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPostalM = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtResidentialM = New System.Windows.Forms.TextBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.txtNameM = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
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
        Me.tabGuardian = New System.Windows.Forms.TabPage
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtPostalG = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtResidentialG = New System.Windows.Forms.TextBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.txtNameG = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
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
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.picStudent = New System.Windows.Forms.PictureBox
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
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
        Me.lblTerm = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LovConnection = New System.Data.OleDb.OleDbConnection
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.LovCommand = New System.Data.OleDb.OleDbCommand
        Me.LovDataSet = New System.Data.DataSet
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ToolTipEnrol = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbAll = New System.Windows.Forms.ComboBox
        Me.listboxStatus = New System.Windows.Forms.ListBox
        Me.cmdBackDate = New System.Windows.Forms.Button
        Me.cmdForwardDate = New System.Windows.Forms.Button
        Me.cmdFindCR = New System.Windows.Forms.Button
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.listboxCount = New System.Windows.Forms.ListBox
        Me.cmdGender = New System.Windows.Forms.Button
        Me.listboxGender = New System.Windows.Forms.ListBox
        Me.cmdStatus = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.dateCR = New System.Windows.Forms.DateTimePicker
        Me.panel_more_info = New System.Windows.Forms.Panel
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbAlias = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.myProgressBar = New System.Windows.Forms.ProgressBar
        Me.Label40 = New System.Windows.Forms.Label
        Me.panel_attendance_summary = New System.Windows.Forms.Panel
        Me.chkAuto = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.cmbMonth = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.cmbDay = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.cmbWeekNo = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.cmbSession = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAttendanceSummary = New System.Windows.Forms.TextBox
        Me.sPanel = New System.Windows.Forms.Panel
        Me.lblCur = New System.Windows.Forms.Label
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.picMinimizeForm = New System.Windows.Forms.PictureBox
        Me.Panel14.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabStudentInfo.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.pic_Student2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFather.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabMother.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tabGuardian.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.panel_more_info.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.panel_attendance_summary.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sPanel.SuspendLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel14
        '
        Me.Panel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel14.BackColor = System.Drawing.Color.LightGray
        Me.Panel14.Controls.Add(Me.cmdSettings)
        Me.Panel14.Controls.Add(Me.Label43)
        Me.Panel14.Controls.Add(Me.cmbTotalTermWeeks)
        Me.Panel14.Controls.Add(Me.Label42)
        Me.Panel14.Controls.Add(Me.dateTermEnd)
        Me.Panel14.Controls.Add(Me.cmdMoreDetails)
        Me.Panel14.Controls.Add(Me.cmdSummary)
        Me.Panel14.Controls.Add(Me.Label71)
        Me.Panel14.Controls.Add(Me.dateCreated)
        Me.Panel14.Controls.Add(Me.Label70)
        Me.Panel14.Controls.Add(Me.timeCreated)
        Me.Panel14.Controls.Add(Me.txtUserID)
        Me.Panel14.Location = New System.Drawing.Point(5, 548)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1138, 30)
        Me.Panel14.TabIndex = 10
        '
        'cmdSettings
        '
        Me.cmdSettings.BackColor = System.Drawing.Color.White
        Me.cmdSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSettings.ForeColor = System.Drawing.Color.Teal
        Me.cmdSettings.Image = CType(resources.GetObject("cmdSettings.Image"), System.Drawing.Image)
        Me.cmdSettings.Location = New System.Drawing.Point(3, 4)
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(23, 23)
        Me.cmdSettings.TabIndex = 178
        Me.ToolTipEnrol.SetToolTip(Me.cmdSettings, "Manage Student Attendance")
        Me.cmdSettings.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(459, 9)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(93, 13)
        Me.Label43.TabIndex = 177
        Me.Label43.Text = "Total Term Weeks"
        '
        'cmbTotalTermWeeks
        '
        Me.cmbTotalTermWeeks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTotalTermWeeks.BackColor = System.Drawing.SystemColors.Control
        Me.cmbTotalTermWeeks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTotalTermWeeks.Enabled = False
        Me.cmbTotalTermWeeks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTotalTermWeeks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTotalTermWeeks.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cmbTotalTermWeeks.FormattingEnabled = True
        Me.cmbTotalTermWeeks.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbTotalTermWeeks.Location = New System.Drawing.Point(555, 5)
        Me.cmbTotalTermWeeks.Name = "cmbTotalTermWeeks"
        Me.cmbTotalTermWeeks.Size = New System.Drawing.Size(48, 21)
        Me.cmbTotalTermWeeks.TabIndex = 176
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(606, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(57, 13)
        Me.Label42.TabIndex = 172
        Me.Label42.Text = "Term Ends"
        '
        'dateTermEnd
        '
        Me.dateTermEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateTermEnd.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateTermEnd.CustomFormat = "dd-MMM-yyyy"
        Me.dateTermEnd.Enabled = False
        Me.dateTermEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTermEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTermEnd.Location = New System.Drawing.Point(665, 5)
        Me.dateTermEnd.Name = "dateTermEnd"
        Me.dateTermEnd.Size = New System.Drawing.Size(106, 21)
        Me.dateTermEnd.TabIndex = 171
        '
        'cmdMoreDetails
        '
        Me.cmdMoreDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdMoreDetails.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdMoreDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMoreDetails.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMoreDetails.ForeColor = System.Drawing.Color.Teal
        Me.cmdMoreDetails.Image = CType(resources.GetObject("cmdMoreDetails.Image"), System.Drawing.Image)
        Me.cmdMoreDetails.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdMoreDetails.Location = New System.Drawing.Point(107, 4)
        Me.cmdMoreDetails.Name = "cmdMoreDetails"
        Me.cmdMoreDetails.Size = New System.Drawing.Size(122, 23)
        Me.cmdMoreDetails.TabIndex = 170
        Me.cmdMoreDetails.Text = "&More Information"
        Me.cmdMoreDetails.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipEnrol.SetToolTip(Me.cmdMoreDetails, "Display more student information")
        Me.cmdMoreDetails.UseVisualStyleBackColor = False
        '
        'cmdSummary
        '
        Me.cmdSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSummary.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSummary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSummary.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdSummary.Image = CType(resources.GetObject("cmdSummary.Image"), System.Drawing.Image)
        Me.cmdSummary.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSummary.Location = New System.Drawing.Point(27, 4)
        Me.cmdSummary.Name = "cmdSummary"
        Me.cmdSummary.Size = New System.Drawing.Size(79, 23)
        Me.cmdSummary.TabIndex = 55
        Me.cmdSummary.Text = "S&ummary"
        Me.cmdSummary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipEnrol.SetToolTip(Me.cmdSummary, "summary")
        Me.cmdSummary.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Maroon
        Me.Label71.Location = New System.Drawing.Point(901, 8)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 51
        Me.Label71.Text = "Created Date"
        '
        'dateCreated
        '
        Me.dateCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateCreated.CustomFormat = "dd-MMM-yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(975, 5)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(90, 21)
        Me.dateCreated.TabIndex = 48
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Maroon
        Me.Label70.Location = New System.Drawing.Point(775, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(19, 13)
        Me.Label70.TabIndex = 50
        Me.Label70.Text = "By"
        '
        'timeCreated
        '
        Me.timeCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timeCreated.CustomFormat = "H:mm:ss"
        Me.timeCreated.Enabled = False
        Me.timeCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.timeCreated.Location = New System.Drawing.Point(1067, 5)
        Me.timeCreated.Name = "timeCreated"
        Me.timeCreated.Size = New System.Drawing.Size(67, 21)
        Me.timeCreated.TabIndex = 49
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.Location = New System.Drawing.Point(795, 5)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(104, 20)
        Me.txtUserID.TabIndex = 47
        '
        'cmdLookup
        '
        Me.cmdLookup.BackColor = System.Drawing.Color.White
        Me.cmdLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookup.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookup.Image = CType(resources.GetObject("cmdLookup.Image"), System.Drawing.Image)
        Me.cmdLookup.Location = New System.Drawing.Point(242, 6)
        Me.cmdLookup.Name = "cmdLookup"
        Me.cmdLookup.Size = New System.Drawing.Size(26, 19)
        Me.cmdLookup.TabIndex = 9
        Me.ToolTipEnrol.SetToolTip(Me.cmdLookup, "Look for student")
        Me.cmdLookup.UseVisualStyleBackColor = False
        '
        'cmdEStudents
        '
        Me.cmdEStudents.BackColor = System.Drawing.Color.Lavender
        Me.cmdEStudents.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEStudents.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEStudents.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdEStudents.Location = New System.Drawing.Point(4, 4)
        Me.cmdEStudents.Name = "cmdEStudents"
        Me.cmdEStudents.Size = New System.Drawing.Size(266, 23)
        Me.cmdEStudents.TabIndex = 7
        Me.cmdEStudents.Text = "Students Enrolled"
        Me.cmdEStudents.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEStudents.UseVisualStyleBackColor = False
        '
        'listboxES_Name
        '
        Me.listboxES_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.listboxES_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.listboxES_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listboxES_Name.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxES_Name.ForeColor = System.Drawing.Color.Maroon
        Me.listboxES_Name.FormattingEnabled = True
        Me.listboxES_Name.ItemHeight = 15
        Me.listboxES_Name.Location = New System.Drawing.Point(102, 27)
        Me.listboxES_Name.Name = "listboxES_Name"
        Me.listboxES_Name.Size = New System.Drawing.Size(168, 435)
        Me.listboxES_Name.TabIndex = 1
        '
        'listboxES_ID
        '
        Me.listboxES_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.listboxES_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.listboxES_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listboxES_ID.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxES_ID.ForeColor = System.Drawing.Color.Maroon
        Me.listboxES_ID.FormattingEnabled = True
        Me.listboxES_ID.ItemHeight = 15
        Me.listboxES_ID.Location = New System.Drawing.Point(4, 27)
        Me.listboxES_ID.Name = "listboxES_ID"
        Me.listboxES_ID.Size = New System.Drawing.Size(97, 435)
        Me.listboxES_ID.TabIndex = 0
        Me.ToolTipEnrol.SetToolTip(Me.listboxES_ID, "Double-click to view Student Details")
        '
        'cmdStudentCordinator
        '
        Me.cmdStudentCordinator.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdStudentCordinator.BackColor = System.Drawing.Color.White
        Me.cmdStudentCordinator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStudentCordinator.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStudentCordinator.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdStudentCordinator.Image = CType(resources.GetObject("cmdStudentCordinator.Image"), System.Drawing.Image)
        Me.cmdStudentCordinator.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStudentCordinator.Location = New System.Drawing.Point(802, 26)
        Me.cmdStudentCordinator.Name = "cmdStudentCordinator"
        Me.cmdStudentCordinator.Size = New System.Drawing.Size(328, 21)
        Me.cmdStudentCordinator.TabIndex = 9
        Me.cmdStudentCordinator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdStudentCordinator.UseVisualStyleBackColor = False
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
        Me.TabControl1.Location = New System.Drawing.Point(4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(605, 475)
        Me.TabControl1.TabIndex = 11
        '
        'tabStudentInfo
        '
        Me.tabStudentInfo.Controls.Add(Me.GroupBox7)
        Me.tabStudentInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabStudentInfo.Name = "tabStudentInfo"
        Me.tabStudentInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStudentInfo.Size = New System.Drawing.Size(597, 449)
        Me.tabStudentInfo.TabIndex = 4
        Me.tabStudentInfo.Text = "Student"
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
        Me.GroupBox7.Size = New System.Drawing.Size(588, 450)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = My.Resources.Resources._10
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Location = New System.Drawing.Point(6, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 431)
        Me.Panel1.TabIndex = 48
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Silver
        Me.Panel16.Controls.Add(Me.Panel18)
        Me.Panel16.Controls.Add(Me.pic_Student2)
        Me.Panel16.Controls.Add(Me.PictureBox4)
        Me.Panel16.Controls.Add(Me.Label9)
        Me.Panel16.Controls.Add(Me.Label6)
        Me.Panel16.Controls.Add(Me.cmbNationality)
        Me.Panel16.Controls.Add(Me.txtFullName)
        Me.Panel16.Controls.Add(Me.cmbGender)
        Me.Panel16.Controls.Add(Me.dateDOB)
        Me.Panel16.Controls.Add(Me.Label7)
        Me.Panel16.Controls.Add(Me.Label8)
        Me.Panel16.Location = New System.Drawing.Point(12, 13)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(366, 328)
        Me.Panel16.TabIndex = 50
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel18.Controls.Add(Me.dateExit)
        Me.Panel18.Controls.Add(Me.lblStatus)
        Me.Panel18.Controls.Add(Me.lblReg)
        Me.Panel18.Controls.Add(Me.cmbQuitSchool)
        Me.Panel18.Controls.Add(Me.Label33)
        Me.Panel18.Controls.Add(Me.cmbAdmissionTerm)
        Me.Panel18.Controls.Add(Me.Label28)
        Me.Panel18.Controls.Add(Me.cmbAdmissionYear)
        Me.Panel18.Controls.Add(Me.Label14)
        Me.Panel18.Controls.Add(Me.dateAdmisstionDate)
        Me.Panel18.Location = New System.Drawing.Point(86, 158)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(264, 153)
        Me.Panel18.TabIndex = 51
        '
        'dateExit
        '
        Me.dateExit.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateExit.CustomFormat = "dd-MMM-yyyy"
        Me.dateExit.Enabled = False
        Me.dateExit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateExit.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateExit.Location = New System.Drawing.Point(85, 94)
        Me.dateExit.Name = "dateExit"
        Me.dateExit.Size = New System.Drawing.Size(166, 21)
        Me.dateExit.TabIndex = 45
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblStatus.Location = New System.Drawing.Point(19, 98)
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
        Me.lblReg.Location = New System.Drawing.Point(33, 125)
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
        Me.cmbQuitSchool.Items.AddRange(New Object() {"", "Quit School", "Registered", "Alumni"})
        Me.cmbQuitSchool.Location = New System.Drawing.Point(85, 121)
        Me.cmbQuitSchool.Name = "cmbQuitSchool"
        Me.cmbQuitSchool.Size = New System.Drawing.Size(166, 21)
        Me.cmbQuitSchool.TabIndex = 44
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label33.Location = New System.Drawing.Point(15, 68)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 13)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "Reg. Date"
        '
        'cmbAdmissionTerm
        '
        Me.cmbAdmissionTerm.Enabled = False
        Me.cmbAdmissionTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAdmissionTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmbAdmissionTerm.FormattingEnabled = True
        Me.cmbAdmissionTerm.Items.AddRange(New Object() {"", "One", "Two", "Three", "-----------------------------", "One - Mid Term", "Two - Mid Term", "Three - Mid Term", "-----------------------------", "Semester One", "Semester Two", "-----------------------------", "Mid-Semester One", "Mid-Semester Two", "-----------------------------", "Term One", "Term Two", "Term Three", "-----------------------------", "1", "2", "3"})
        Me.cmbAdmissionTerm.Location = New System.Drawing.Point(85, 37)
        Me.cmbAdmissionTerm.Name = "cmbAdmissionTerm"
        Me.cmbAdmissionTerm.Size = New System.Drawing.Size(166, 21)
        Me.cmbAdmissionTerm.TabIndex = 37
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label28.Location = New System.Drawing.Point(12, 41)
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
        Me.cmbAdmissionYear.Location = New System.Drawing.Point(85, 10)
        Me.cmbAdmissionYear.Name = "cmbAdmissionYear"
        Me.cmbAdmissionYear.Size = New System.Drawing.Size(166, 21)
        Me.cmbAdmissionYear.TabIndex = 36
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label14.Location = New System.Drawing.Point(16, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Reg. Year"
        '
        'dateAdmisstionDate
        '
        Me.dateAdmisstionDate.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateAdmisstionDate.CustomFormat = "dd-MMM-yyyy"
        Me.dateAdmisstionDate.Enabled = False
        Me.dateAdmisstionDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateAdmisstionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateAdmisstionDate.Location = New System.Drawing.Point(85, 64)
        Me.dateAdmisstionDate.Name = "dateAdmisstionDate"
        Me.dateAdmisstionDate.Size = New System.Drawing.Size(166, 21)
        Me.dateAdmisstionDate.TabIndex = 38
        '
        'pic_Student2
        '
        Me.pic_Student2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pic_Student2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Student2.Location = New System.Drawing.Point(242, 15)
        Me.pic_Student2.Name = "pic_Student2"
        Me.pic_Student2.Size = New System.Drawing.Size(108, 129)
        Me.pic_Student2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Student2.TabIndex = 185
        Me.pic_Student2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(245, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(108, 129)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 187
        Me.PictureBox4.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.Location = New System.Drawing.Point(10, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Nationality"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(15, 19)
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
        Me.cmbNationality.Location = New System.Drawing.Point(86, 123)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Size = New System.Drawing.Size(146, 21)
        Me.cmbNationality.TabIndex = 42
        '
        'txtFullName
        '
        Me.txtFullName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFullName.ForeColor = System.Drawing.Color.Teal
        Me.txtFullName.Location = New System.Drawing.Point(86, 15)
        Me.txtFullName.Multiline = True
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.ReadOnly = True
        Me.txtFullName.Size = New System.Drawing.Size(146, 46)
        Me.txtFullName.TabIndex = 30
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.Enabled = False
        Me.cmbGender.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGender.ForeColor = System.Drawing.Color.Teal
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"", "Male", "Female", "Unspecified"})
        Me.cmbGender.Location = New System.Drawing.Point(86, 69)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(146, 21)
        Me.cmbGender.TabIndex = 33
        '
        'dateDOB
        '
        Me.dateDOB.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateDOB.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CustomFormat = "dd-MMM-yyyy"
        Me.dateDOB.Enabled = False
        Me.dateDOB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateDOB.Location = New System.Drawing.Point(86, 96)
        Me.dateDOB.Name = "dateDOB"
        Me.dateDOB.Size = New System.Drawing.Size(146, 21)
        Me.dateDOB.TabIndex = 34
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label7.Location = New System.Drawing.Point(30, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Gender"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Location = New System.Drawing.Point(48, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "DOB"
        '
        'tabFather
        '
        Me.tabFather.Controls.Add(Me.Panel19)
        Me.tabFather.Location = New System.Drawing.Point(4, 22)
        Me.tabFather.Name = "tabFather"
        Me.tabFather.Size = New System.Drawing.Size(467, 429)
        Me.tabFather.TabIndex = 2
        Me.tabFather.Text = "Father"
        Me.tabFather.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel19.BackgroundImage = My.Resources.Resources._10
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel19.Controls.Add(Me.Panel5)
        Me.Panel19.Controls.Add(Me.Panel2)
        Me.Panel19.Controls.Add(Me.Panel4)
        Me.Panel19.Controls.Add(Me.Panel3)
        Me.Panel19.Location = New System.Drawing.Point(11, 10)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(404, 362)
        Me.Panel19.TabIndex = 13
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.txtPostalF)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.txtResidentialF)
        Me.Panel5.Location = New System.Drawing.Point(10, 164)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(260, 161)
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
        Me.txtPostalF.Size = New System.Drawing.Size(170, 95)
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
        Me.txtResidentialF.Size = New System.Drawing.Size(170, 41)
        Me.txtResidentialF.TabIndex = 165
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.txtNameF)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(10, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(260, 36)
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
        Me.txtNameF.Size = New System.Drawing.Size(170, 21)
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
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.txtEmailF)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.txtContactF)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Location = New System.Drawing.Point(10, 106)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(260, 57)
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
        Me.txtEmailF.Size = New System.Drawing.Size(170, 21)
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
        Me.txtContactF.Size = New System.Drawing.Size(170, 21)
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
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.txtPlaceWorkF)
        Me.Panel3.Controls.Add(Me.cmbProfessionF)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Location = New System.Drawing.Point(10, 47)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(260, 58)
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
        Me.txtPlaceWorkF.Size = New System.Drawing.Size(170, 21)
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
        Me.cmbProfessionF.Size = New System.Drawing.Size(170, 22)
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
        'tabMother
        '
        Me.tabMother.Controls.Add(Me.Panel20)
        Me.tabMother.Location = New System.Drawing.Point(4, 22)
        Me.tabMother.Name = "tabMother"
        Me.tabMother.Size = New System.Drawing.Size(467, 429)
        Me.tabMother.TabIndex = 3
        Me.tabMother.Text = "Mother"
        Me.tabMother.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.BackgroundImage = My.Resources.Resources._10
        Me.Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel20.Controls.Add(Me.Panel6)
        Me.Panel20.Controls.Add(Me.Panel9)
        Me.Panel20.Controls.Add(Me.Panel7)
        Me.Panel20.Controls.Add(Me.Panel8)
        Me.Panel20.Location = New System.Drawing.Point(7, 8)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(285, 365)
        Me.Panel20.TabIndex = 13
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.txtPostalM)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.txtResidentialM)
        Me.Panel6.Location = New System.Drawing.Point(8, 162)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(271, 155)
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
        Me.txtPostalM.Size = New System.Drawing.Size(181, 89)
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
        Me.txtResidentialM.Size = New System.Drawing.Size(181, 41)
        Me.txtResidentialM.TabIndex = 165
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Controls.Add(Me.txtNameM)
        Me.Panel9.Controls.Add(Me.Label24)
        Me.Panel9.Location = New System.Drawing.Point(8, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(271, 36)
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
        Me.txtNameM.Size = New System.Drawing.Size(181, 21)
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
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel7.Controls.Add(Me.txtEmailM)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.txtContactM)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Location = New System.Drawing.Point(8, 104)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(271, 57)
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
        Me.txtEmailM.Size = New System.Drawing.Size(181, 21)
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
        Me.txtContactM.Size = New System.Drawing.Size(181, 21)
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
        Me.Panel8.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel8.Controls.Add(Me.txtPlaceWorkM)
        Me.Panel8.Controls.Add(Me.cmbProfessionM)
        Me.Panel8.Controls.Add(Me.Label22)
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Location = New System.Drawing.Point(8, 45)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(271, 58)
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
        Me.txtPlaceWorkM.Size = New System.Drawing.Size(181, 21)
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
        Me.cmbProfessionM.Size = New System.Drawing.Size(181, 22)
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
        'tabGuardian
        '
        Me.tabGuardian.Controls.Add(Me.Panel21)
        Me.tabGuardian.Controls.Add(Me.GroupBox10)
        Me.tabGuardian.Location = New System.Drawing.Point(4, 22)
        Me.tabGuardian.Name = "tabGuardian"
        Me.tabGuardian.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGuardian.Size = New System.Drawing.Size(467, 429)
        Me.tabGuardian.TabIndex = 1
        Me.tabGuardian.Text = "Guardian"
        Me.tabGuardian.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel21.BackgroundImage = My.Resources.Resources._10
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel21.Controls.Add(Me.Panel10)
        Me.Panel21.Controls.Add(Me.Panel13)
        Me.Panel21.Controls.Add(Me.Panel11)
        Me.Panel21.Controls.Add(Me.Panel12)
        Me.Panel21.Location = New System.Drawing.Point(10, 10)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(280, 357)
        Me.Panel21.TabIndex = 13
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel10.Controls.Add(Me.Label25)
        Me.Panel10.Controls.Add(Me.txtPostalG)
        Me.Panel10.Controls.Add(Me.Label26)
        Me.Panel10.Controls.Add(Me.txtResidentialG)
        Me.Panel10.Location = New System.Drawing.Point(9, 179)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(267, 156)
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
        Me.txtPostalG.Size = New System.Drawing.Size(177, 90)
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
        Me.txtResidentialG.Size = New System.Drawing.Size(177, 41)
        Me.txtResidentialG.TabIndex = 165
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Controls.Add(Me.txtNameG)
        Me.Panel13.Controls.Add(Me.Label32)
        Me.Panel13.Location = New System.Drawing.Point(9, 10)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(267, 40)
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
        Me.txtNameG.Size = New System.Drawing.Size(177, 21)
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
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel11.Controls.Add(Me.txtEmailG)
        Me.Panel11.Controls.Add(Me.Label27)
        Me.Panel11.Controls.Add(Me.txtContactG)
        Me.Panel11.Controls.Add(Me.Label29)
        Me.Panel11.Location = New System.Drawing.Point(9, 116)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(267, 61)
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
        Me.txtEmailG.Size = New System.Drawing.Size(177, 21)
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
        Me.txtContactG.Size = New System.Drawing.Size(177, 21)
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
        Me.Panel12.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel12.Controls.Add(Me.txtPlaceWorkG)
        Me.Panel12.Controls.Add(Me.cmbProfessionG)
        Me.Panel12.Controls.Add(Me.Label30)
        Me.Panel12.Controls.Add(Me.Label31)
        Me.Panel12.Location = New System.Drawing.Point(9, 52)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(267, 62)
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
        Me.txtPlaceWorkG.Size = New System.Drawing.Size(177, 21)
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
        Me.cmbProfessionG.Size = New System.Drawing.Size(177, 22)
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
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Location = New System.Drawing.Point(167, 40)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(355, 377)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        '
        'picStudent
        '
        Me.picStudent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picStudent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.picStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStudent.Location = New System.Drawing.Point(461, 24)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(109, 130)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 0
        Me.picStudent.TabStop = False
        '
        'txtAge
        '
        Me.txtAge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAge.ForeColor = System.Drawing.Color.DarkBlue
        Me.txtAge.Location = New System.Drawing.Point(460, 157)
        Me.txtAge.Multiline = True
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.Size = New System.Drawing.Size(111, 13)
        Me.txtAge.TabIndex = 50
        Me.txtAge.Text = "YEARS"
        Me.txtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.Location = New System.Drawing.Point(1082, 585)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(61, 25)
        Me.cmdClose.TabIndex = 9
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.White
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.Location = New System.Drawing.Point(942, 585)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(140, 25)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "&Mark Class Register"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipEnrol.SetToolTip(Me.cmdSave, "Save Class Register")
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
        Me.cmbTermCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(59, 26)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(101, 21)
        Me.cmbTermCode.TabIndex = 0
        Me.ToolTipEnrol.SetToolTip(Me.cmbTermCode, "Class Term")
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.White
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Image = CType(resources.GetObject("cmdLookupTerm.Image"), System.Drawing.Image)
        Me.cmdLookupTerm.Location = New System.Drawing.Point(164, 26)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(20, 21)
        Me.cmdLookupTerm.TabIndex = 1
        Me.ToolTipEnrol.SetToolTip(Me.cmdLookupTerm, "Lookup for Class Term")
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(185, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Year [AY]"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Enabled = False
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(186, 26)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(91, 21)
        Me.cmbAcademicYear.TabIndex = 24
        '
        'dateStartTerm
        '
        Me.dateStartTerm.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateStartTerm.CustomFormat = "dd-MMM-yyyy"
        Me.dateStartTerm.Enabled = False
        Me.dateStartTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateStartTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateStartTerm.Location = New System.Drawing.Point(689, 26)
        Me.dateStartTerm.Name = "dateStartTerm"
        Me.dateStartTerm.Size = New System.Drawing.Size(107, 21)
        Me.dateStartTerm.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(686, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "This term begins"
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClass.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(280, 26)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(187, 21)
        Me.cmbClass.TabIndex = 21
        '
        'lblTerm
        '
        Me.lblTerm.AutoSize = True
        Me.lblTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerm.ForeColor = System.Drawing.Color.Maroon
        Me.lblTerm.Location = New System.Drawing.Point(589, 8)
        Me.lblTerm.Name = "lblTerm"
        Me.lblTerm.Size = New System.Drawing.Size(31, 13)
        Me.lblTerm.TabIndex = 20
        Me.lblTerm.Text = "Term"
        Me.ToolTipEnrol.SetToolTip(Me.lblTerm, "Click here to see the full term")
        '
        'cmbTerm
        '
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 13
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three", "------------------------", "One - Mid Term", "Two - Mid Term", "Three - Mid Term", "------------------------", "Semester One", "Semester Two", "------------------------", "Mid-Semester One", "Mid-Semester Two", "------------------------", "Term One", "Term Two", "Term Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(591, 26)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(96, 21)
        Me.cmbTerm.TabIndex = 19
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(279, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 13)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Class"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(57, 8)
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
        Me.Button1.Location = New System.Drawing.Point(4, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 51)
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
        'cmbAll
        '
        Me.cmbAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAll.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAll.ForeColor = System.Drawing.Color.Teal
        Me.cmbAll.FormattingEnabled = True
        Me.cmbAll.Location = New System.Drawing.Point(339, 5)
        Me.cmbAll.Name = "cmbAll"
        Me.cmbAll.Size = New System.Drawing.Size(114, 21)
        Me.cmbAll.TabIndex = 34
        Me.ToolTipEnrol.SetToolTip(Me.cmbAll, "Apply attendance status to all students")
        '
        'listboxStatus
        '
        Me.listboxStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.listboxStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.listboxStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listboxStatus.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxStatus.ForeColor = System.Drawing.Color.Brown
        Me.listboxStatus.FormattingEnabled = True
        Me.listboxStatus.ItemHeight = 15
        Me.listboxStatus.Location = New System.Drawing.Point(338, 27)
        Me.listboxStatus.Name = "listboxStatus"
        Me.listboxStatus.Size = New System.Drawing.Size(115, 435)
        Me.listboxStatus.TabIndex = 10
        Me.ToolTipEnrol.SetToolTip(Me.listboxStatus, "Click to insert attendance status and / or reason for status")
        '
        'cmdBackDate
        '
        Me.cmdBackDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdBackDate.BackColor = System.Drawing.Color.White
        Me.cmdBackDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBackDate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBackDate.ForeColor = System.Drawing.Color.Teal
        Me.cmdBackDate.Image = CType(resources.GetObject("cmdBackDate.Image"), System.Drawing.Image)
        Me.cmdBackDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBackDate.Location = New System.Drawing.Point(263, 452)
        Me.cmdBackDate.Name = "cmdBackDate"
        Me.cmdBackDate.Size = New System.Drawing.Size(88, 23)
        Me.cmdBackDate.TabIndex = 168
        Me.cmdBackDate.Text = "Previous Day"
        Me.cmdBackDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipEnrol.SetToolTip(Me.cmdBackDate, "Class Register for previous day")
        Me.cmdBackDate.UseVisualStyleBackColor = False
        '
        'cmdForwardDate
        '
        Me.cmdForwardDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdForwardDate.BackColor = System.Drawing.Color.White
        Me.cmdForwardDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdForwardDate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdForwardDate.ForeColor = System.Drawing.Color.Teal
        Me.cmdForwardDate.Image = CType(resources.GetObject("cmdForwardDate.Image"), System.Drawing.Image)
        Me.cmdForwardDate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdForwardDate.Location = New System.Drawing.Point(352, 452)
        Me.cmdForwardDate.Name = "cmdForwardDate"
        Me.cmdForwardDate.Size = New System.Drawing.Size(72, 23)
        Me.cmdForwardDate.TabIndex = 169
        Me.cmdForwardDate.Text = "Next Day"
        Me.cmdForwardDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipEnrol.SetToolTip(Me.cmdForwardDate, "Class Register for next day")
        Me.cmdForwardDate.UseVisualStyleBackColor = False
        '
        'cmdFindCR
        '
        Me.cmdFindCR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdFindCR.BackColor = System.Drawing.Color.White
        Me.cmdFindCR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFindCR.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFindCR.ForeColor = System.Drawing.Color.Teal
        Me.cmdFindCR.Image = CType(resources.GetObject("cmdFindCR.Image"), System.Drawing.Image)
        Me.cmdFindCR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFindCR.Location = New System.Drawing.Point(141, 452)
        Me.cmdFindCR.Name = "cmdFindCR"
        Me.cmdFindCR.Size = New System.Drawing.Size(116, 23)
        Me.cmdFindCR.TabIndex = 170
        Me.cmdFindCR.Text = "&Find Class Register"
        Me.cmdFindCR.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTipEnrol.SetToolTip(Me.cmdFindCR, "Look for Class Register")
        Me.cmdFindCR.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Button2)
        Me.Panel15.Controls.Add(Me.listboxCount)
        Me.Panel15.Controls.Add(Me.cmdGender)
        Me.Panel15.Controls.Add(Me.listboxGender)
        Me.Panel15.Controls.Add(Me.cmbAll)
        Me.Panel15.Controls.Add(Me.cmdStatus)
        Me.Panel15.Controls.Add(Me.listboxStatus)
        Me.Panel15.Controls.Add(Me.cmdLookup)
        Me.Panel15.Controls.Add(Me.cmdEStudents)
        Me.Panel15.Controls.Add(Me.listboxES_Name)
        Me.Panel15.Controls.Add(Me.listboxES_ID)
        Me.Panel15.Location = New System.Drawing.Point(5, 64)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(523, 484)
        Me.Panel15.TabIndex = 52
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Lavender
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.DarkCyan
        Me.Button2.Location = New System.Drawing.Point(455, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 23)
        Me.Button2.TabIndex = 174
        Me.Button2.Text = "Count"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'listboxCount
        '
        Me.listboxCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.listboxCount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.listboxCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listboxCount.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxCount.ForeColor = System.Drawing.Color.Brown
        Me.listboxCount.FormattingEnabled = True
        Me.listboxCount.ItemHeight = 15
        Me.listboxCount.Location = New System.Drawing.Point(457, 27)
        Me.listboxCount.Name = "listboxCount"
        Me.listboxCount.Size = New System.Drawing.Size(61, 435)
        Me.listboxCount.TabIndex = 173
        '
        'cmdGender
        '
        Me.cmdGender.BackColor = System.Drawing.Color.Lavender
        Me.cmdGender.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGender.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGender.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdGender.Location = New System.Drawing.Point(271, 4)
        Me.cmdGender.Name = "cmdGender"
        Me.cmdGender.Size = New System.Drawing.Size(66, 23)
        Me.cmdGender.TabIndex = 172
        Me.cmdGender.Text = "Gender"
        Me.cmdGender.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGender.UseVisualStyleBackColor = False
        '
        'listboxGender
        '
        Me.listboxGender.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.listboxGender.BackColor = System.Drawing.Color.WhiteSmoke
        Me.listboxGender.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listboxGender.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxGender.ForeColor = System.Drawing.Color.Brown
        Me.listboxGender.FormattingEnabled = True
        Me.listboxGender.ItemHeight = 15
        Me.listboxGender.Location = New System.Drawing.Point(271, 27)
        Me.listboxGender.Name = "listboxGender"
        Me.listboxGender.Size = New System.Drawing.Size(65, 435)
        Me.listboxGender.TabIndex = 171
        '
        'cmdStatus
        '
        Me.cmdStatus.BackColor = System.Drawing.Color.Lavender
        Me.cmdStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStatus.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdStatus.Location = New System.Drawing.Point(338, 4)
        Me.cmdStatus.Name = "cmdStatus"
        Me.cmdStatus.Size = New System.Drawing.Size(116, 23)
        Me.cmdStatus.TabIndex = 11
        Me.cmdStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStatus.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label35.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label35.Location = New System.Drawing.Point(5, 432)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 18)
        Me.Label35.TabIndex = 166
        Me.Label35.Text = "Date"
        '
        'dateCR
        '
        Me.dateCR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dateCR.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCR.CustomFormat = "dd-MMM-yyyy"
        Me.dateCR.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCR.Location = New System.Drawing.Point(8, 453)
        Me.dateCR.Name = "dateCR"
        Me.dateCR.Size = New System.Drawing.Size(130, 21)
        Me.dateCR.TabIndex = 167
        '
        'panel_more_info
        '
        Me.panel_more_info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_more_info.BackColor = System.Drawing.Color.Lavender
        Me.panel_more_info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel_more_info.Controls.Add(Me.TabControl1)
        Me.panel_more_info.Location = New System.Drawing.Point(528, 64)
        Me.panel_more_info.Name = "panel_more_info"
        Me.panel_more_info.Size = New System.Drawing.Size(615, 484)
        Me.panel_more_info.TabIndex = 53
        Me.panel_more_info.Visible = False
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BackColor = System.Drawing.Color.Lavender
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Controls.Add(Me.cmdStudentCordinator)
        Me.Panel17.Controls.Add(Me.cmbAlias)
        Me.Panel17.Controls.Add(Me.Label34)
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Controls.Add(Me.cmbAcademicYear)
        Me.Panel17.Controls.Add(Me.dateStartTerm)
        Me.Panel17.Controls.Add(Me.Label5)
        Me.Panel17.Controls.Add(Me.cmbClass)
        Me.Panel17.Controls.Add(Me.lblTerm)
        Me.Panel17.Controls.Add(Me.Button1)
        Me.Panel17.Controls.Add(Me.cmbTerm)
        Me.Panel17.Controls.Add(Me.cmbTermCode)
        Me.Panel17.Controls.Add(Me.Label36)
        Me.Panel17.Controls.Add(Me.cmdLookupTerm)
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Location = New System.Drawing.Point(5, 6)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1138, 58)
        Me.Panel17.TabIndex = 54
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(1073, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Coordinator"
        '
        'cmbAlias
        '
        Me.cmbAlias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlias.Enabled = False
        Me.cmbAlias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlias.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAlias.FormattingEnabled = True
        Me.cmbAlias.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbAlias.Location = New System.Drawing.Point(469, 26)
        Me.cmbAlias.Name = "cmbAlias"
        Me.cmbAlias.Size = New System.Drawing.Size(120, 21)
        Me.cmbAlias.TabIndex = 27
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(467, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 13)
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "Alias"
        '
        'myProgressBar
        '
        Me.myProgressBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myProgressBar.Location = New System.Drawing.Point(6, 579)
        Me.myProgressBar.Name = "myProgressBar"
        Me.myProgressBar.Size = New System.Drawing.Size(1136, 4)
        Me.myProgressBar.TabIndex = 55
        Me.myProgressBar.Visible = False
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Location = New System.Drawing.Point(32, 590)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(124, 20)
        Me.Label40.TabIndex = 157
        Me.Label40.Text = "CLASS REGISTER"
        '
        'panel_attendance_summary
        '
        Me.panel_attendance_summary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_attendance_summary.BackColor = System.Drawing.Color.Gainsboro
        Me.panel_attendance_summary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel_attendance_summary.Controls.Add(Me.chkAuto)
        Me.panel_attendance_summary.Controls.Add(Me.picStudent)
        Me.panel_attendance_summary.Controls.Add(Me.PictureBox1)
        Me.panel_attendance_summary.Controls.Add(Me.Label44)
        Me.panel_attendance_summary.Controls.Add(Me.txtNote)
        Me.panel_attendance_summary.Controls.Add(Me.cmbMonth)
        Me.panel_attendance_summary.Controls.Add(Me.Label41)
        Me.panel_attendance_summary.Controls.Add(Me.cmbDay)
        Me.panel_attendance_summary.Controls.Add(Me.Label38)
        Me.panel_attendance_summary.Controls.Add(Me.cmbWeekNo)
        Me.panel_attendance_summary.Controls.Add(Me.Label37)
        Me.panel_attendance_summary.Controls.Add(Me.cmbSession)
        Me.panel_attendance_summary.Controls.Add(Me.Label2)
        Me.panel_attendance_summary.Controls.Add(Me.txtAge)
        Me.panel_attendance_summary.Controls.Add(Me.txtAttendanceSummary)
        Me.panel_attendance_summary.Controls.Add(Me.cmdFindCR)
        Me.panel_attendance_summary.Controls.Add(Me.cmdForwardDate)
        Me.panel_attendance_summary.Controls.Add(Me.dateCR)
        Me.panel_attendance_summary.Controls.Add(Me.cmdBackDate)
        Me.panel_attendance_summary.Controls.Add(Me.Label35)
        Me.panel_attendance_summary.Location = New System.Drawing.Point(528, 64)
        Me.panel_attendance_summary.Name = "panel_attendance_summary"
        Me.panel_attendance_summary.Size = New System.Drawing.Size(615, 484)
        Me.panel_attendance_summary.TabIndex = 158
        '
        'chkAuto
        '
        Me.chkAuto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkAuto.AutoSize = True
        Me.chkAuto.Enabled = False
        Me.chkAuto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chkAuto.ForeColor = System.Drawing.Color.DarkRed
        Me.chkAuto.Location = New System.Drawing.Point(7, 311)
        Me.chkAuto.Name = "chkAuto"
        Me.chkAuto.Size = New System.Drawing.Size(174, 17)
        Me.chkAuto.TabIndex = 185
        Me.chkAuto.Text = "Automatic Attendance Enabled"
        Me.chkAuto.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(464, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(109, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 184
        Me.PictureBox1.TabStop = False
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label44.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label44.Location = New System.Drawing.Point(259, 335)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 18)
        Me.Label44.TabIndex = 183
        Me.Label44.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNote.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtNote.ForeColor = System.Drawing.Color.Maroon
        Me.txtNote.Location = New System.Drawing.Point(263, 356)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtNote.Size = New System.Drawing.Size(344, 70)
        Me.txtNote.TabIndex = 182
        '
        'cmbMonth
        '
        Me.cmbMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbMonth.BackColor = System.Drawing.SystemColors.Control
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Enabled = False
        Me.cmbMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMonth.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMonth.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"", "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cmbMonth.Location = New System.Drawing.Point(142, 402)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(115, 24)
        Me.cmbMonth.TabIndex = 181
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label41.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label41.Location = New System.Drawing.Point(140, 381)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 18)
        Me.Label41.TabIndex = 180
        Me.Label41.Text = "Month"
        '
        'cmbDay
        '
        Me.cmbDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbDay.BackColor = System.Drawing.SystemColors.Control
        Me.cmbDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDay.Enabled = False
        Me.cmbDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDay.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cmbDay.FormattingEnabled = True
        Me.cmbDay.Items.AddRange(New Object() {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "", "Saturday", "Sunday"})
        Me.cmbDay.Location = New System.Drawing.Point(142, 356)
        Me.cmbDay.Name = "cmbDay"
        Me.cmbDay.Size = New System.Drawing.Size(115, 24)
        Me.cmbDay.TabIndex = 177
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label38.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label38.Location = New System.Drawing.Point(139, 335)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 18)
        Me.Label38.TabIndex = 176
        Me.Label38.Text = "Day"
        '
        'cmbWeekNo
        '
        Me.cmbWeekNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbWeekNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmbWeekNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeekNo.Enabled = False
        Me.cmbWeekNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbWeekNo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWeekNo.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cmbWeekNo.FormattingEnabled = True
        Me.cmbWeekNo.Items.AddRange(New Object() {"", "Week One (1)", "Week Two (2)", "Week Three (3)", "Week Four (4)", "Week Five (5)", "Week Six (6)", "Week Seven (7)", "Week Eight (8)", "Week Nine (9)", "Week Ten (10)", "Week Eleven (11)", "Week Twelve (12)", "Week Thirteen (13)", "Week Fourteen (14)", "Week Fifteen (15)", "Week Sixteen (16)", "Week Seventeen (17)", "Week Eighteen (18)", "Week Nineteen (19)", "Week Twenty (20)", "Invalid Date Given"})
        Me.cmbWeekNo.Location = New System.Drawing.Point(8, 402)
        Me.cmbWeekNo.Name = "cmbWeekNo"
        Me.cmbWeekNo.Size = New System.Drawing.Size(130, 24)
        Me.cmbWeekNo.TabIndex = 175
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label37.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label37.Location = New System.Drawing.Point(5, 381)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(89, 18)
        Me.Label37.TabIndex = 174
        Me.Label37.Text = "Week Number"
        '
        'cmbSession
        '
        Me.cmbSession.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbSession.BackColor = System.Drawing.SystemColors.Control
        Me.cmbSession.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSession.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSession.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSession.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cmbSession.FormattingEnabled = True
        Me.cmbSession.Items.AddRange(New Object() {"", "Dawn Session", "Morning Session", "Afternoon Session", "Evening Session", "Night Session"})
        Me.cmbSession.Location = New System.Drawing.Point(8, 356)
        Me.cmbSession.Name = "cmbSession"
        Me.cmbSession.Size = New System.Drawing.Size(130, 24)
        Me.cmbSession.TabIndex = 173
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label2.Location = New System.Drawing.Point(5, 335)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 18)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = "Session"
        '
        'txtAttendanceSummary
        '
        Me.txtAttendanceSummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAttendanceSummary.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAttendanceSummary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAttendanceSummary.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendanceSummary.ForeColor = System.Drawing.Color.Maroon
        Me.txtAttendanceSummary.Location = New System.Drawing.Point(7, 7)
        Me.txtAttendanceSummary.Multiline = True
        Me.txtAttendanceSummary.Name = "txtAttendanceSummary"
        Me.txtAttendanceSummary.ReadOnly = True
        Me.txtAttendanceSummary.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtAttendanceSummary.Size = New System.Drawing.Size(598, 298)
        Me.txtAttendanceSummary.TabIndex = 171
        Me.txtAttendanceSummary.Text = "SUMMARY"
        '
        'sPanel
        '
        Me.sPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sPanel.BackColor = System.Drawing.Color.CadetBlue
        Me.sPanel.Controls.Add(Me.panel_more_info)
        Me.sPanel.Controls.Add(Me.panel_attendance_summary)
        Me.sPanel.Controls.Add(Me.lblCur)
        Me.sPanel.Controls.Add(Me.cmdNext)
        Me.sPanel.Controls.Add(Me.cmdBack)
        Me.sPanel.Controls.Add(Me.picMinimizeForm)
        Me.sPanel.Controls.Add(Me.Label40)
        Me.sPanel.Controls.Add(Me.myProgressBar)
        Me.sPanel.Controls.Add(Me.Panel17)
        Me.sPanel.Controls.Add(Me.Panel15)
        Me.sPanel.Controls.Add(Me.Panel14)
        Me.sPanel.Controls.Add(Me.cmdClose)
        Me.sPanel.Controls.Add(Me.cmdSave)
        Me.sPanel.Location = New System.Drawing.Point(4, 5)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(1150, 616)
        Me.sPanel.TabIndex = 159
        '
        'lblCur
        '
        Me.lblCur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCur.ForeColor = System.Drawing.Color.Azure
        Me.lblCur.Location = New System.Drawing.Point(371, 591)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(439, 18)
        Me.lblCur.TabIndex = 208
        Me.lblCur.Text = "..."
        Me.lblCur.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdNext.Location = New System.Drawing.Point(886, 585)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(56, 25)
        Me.cmdNext.TabIndex = 164
        Me.cmdNext.Text = "&Next |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBack.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdBack.Location = New System.Drawing.Point(830, 585)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(56, 25)
        Me.cmdBack.TabIndex = 163
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'picMinimizeForm
        '
        Me.picMinimizeForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picMinimizeForm.Image = CType(resources.GetObject("picMinimizeForm.Image"), System.Drawing.Image)
        Me.picMinimizeForm.Location = New System.Drawing.Point(2, 586)
        Me.picMinimizeForm.Name = "picMinimizeForm"
        Me.picMinimizeForm.Size = New System.Drawing.Size(28, 27)
        Me.picMinimizeForm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimizeForm.TabIndex = 162
        Me.picMinimizeForm.TabStop = False
        Me.picMinimizeForm.Tag = ""
        '
        'frmAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1160, 653)
        Me.ControlBox = False
        Me.Controls.Add(Me.sPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAttendance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabStudentInfo.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.pic_Student2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFather.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.tabMother.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.tabGuardian.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.panel_more_info.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.panel_attendance_summary.ResumeLayout(False)
        Me.panel_attendance_summary.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sPanel.ResumeLayout(False)
        Me.sPanel.PerformLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmdSettings As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cmbTotalTermWeeks As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents dateTermEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents pic_Student2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
End Class
