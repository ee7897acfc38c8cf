<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStudents
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtStudentNo = New System.Windows.Forms.TextBox
        Me.cmdLookupStudent = New System.Windows.Forms.Button
        Me.lblCur = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMiddleName = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtFullName = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dateDOB = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbClassAdmittedInto = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.dateAdmission = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.dateExit = New System.Windows.Forms.DateTimePicker
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbNationality = New System.Windows.Forms.ComboBox
        Me.cmdLookupNationality = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtMotherID = New System.Windows.Forms.TextBox
        Me.txtMaternal = New System.Windows.Forms.TextBox
        Me.cmdLookupMaternal = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtFatherID = New System.Windows.Forms.TextBox
        Me.txtPaternal = New System.Windows.Forms.TextBox
        Me.cmdLookupPaternal = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtGuardianID = New System.Windows.Forms.TextBox
        Me.txtGuardian = New System.Windows.Forms.TextBox
        Me.cmdLookupGuardian = New System.Windows.Forms.Button
        Me.picStudent = New System.Windows.Forms.PictureBox
        Me.cmdPicture = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.ToolTipStud = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.Panel1.SuspendLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 22)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "STUDENT REGISTRATION"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtStudentNo)
        Me.Panel1.Controls.Add(Me.cmdLookupStudent)
        Me.Panel1.Controls.Add(Me.lblCur)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtLastName)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtFirstName)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtMiddleName)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtFullName)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.cmbGender)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.dateDOB)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.cmbClassAdmittedInto)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.cmbAcademicYear)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.cmbTerm)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.dateAdmission)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.cmbStatus)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.dateExit)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.cmbNationality)
        Me.Panel1.Controls.Add(Me.cmdLookupNationality)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtMotherID)
        Me.Panel1.Controls.Add(Me.txtMaternal)
        Me.Panel1.Controls.Add(Me.cmdLookupMaternal)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtFatherID)
        Me.Panel1.Controls.Add(Me.txtPaternal)
        Me.Panel1.Controls.Add(Me.cmdLookupPaternal)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txtGuardianID)
        Me.Panel1.Controls.Add(Me.txtGuardian)
        Me.Panel1.Controls.Add(Me.cmdLookupGuardian)
        Me.Panel1.Controls.Add(Me.picStudent)
        Me.Panel1.Controls.Add(Me.cmdPicture)
        Me.Panel1.Location = New System.Drawing.Point(8, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 380)
        Me.Panel1.TabIndex = 49
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(10, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Student No."
        '
        'txtStudentNo
        '
        Me.txtStudentNo.Location = New System.Drawing.Point(130, 10)
        Me.txtStudentNo.Name = "txtStudentNo"
        Me.txtStudentNo.ReadOnly = True
        Me.txtStudentNo.Size = New System.Drawing.Size(150, 22)
        Me.txtStudentNo.TabIndex = 1
        '
        'cmdLookupStudent
        '
        Me.cmdLookupStudent.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupStudent.Location = New System.Drawing.Point(285, 9)
        Me.cmdLookupStudent.Name = "cmdLookupStudent"
        Me.cmdLookupStudent.Size = New System.Drawing.Size(30, 24)
        Me.cmdLookupStudent.TabIndex = 2
        Me.cmdLookupStudent.Text = "..."
        Me.ToolTipStud.SetToolTip(Me.cmdLookupStudent, "Search for Student")
        Me.cmdLookupStudent.UseVisualStyleBackColor = False
        '
        'lblCur
        '
        Me.lblCur.ForeColor = System.Drawing.Color.White
        Me.lblCur.Location = New System.Drawing.Point(325, 13)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(160, 16)
        Me.lblCur.TabIndex = 3
        Me.lblCur.Text = "New Student"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(10, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Last Name"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(130, 40)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(340, 22)
        Me.txtLastName.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(10, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "First Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(130, 68)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(340, 22)
        Me.txtFirstName.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(10, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Middle Name"
        '
        'txtMiddleName
        '
        Me.txtMiddleName.Location = New System.Drawing.Point(130, 96)
        Me.txtMiddleName.Name = "txtMiddleName"
        Me.txtMiddleName.Size = New System.Drawing.Size(340, 22)
        Me.txtMiddleName.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(10, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Full Name"
        '
        'txtFullName
        '
        Me.txtFullName.Location = New System.Drawing.Point(130, 124)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.ReadOnly = True
        Me.txtFullName.Size = New System.Drawing.Size(340, 22)
        Me.txtFullName.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(10, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Gender"
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(130, 152)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(120, 24)
        Me.cmbGender.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(260, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Date of Birth"
        '
        'dateDOB
        '
        Me.dateDOB.CustomFormat = "dd/MM/yyyy"
        Me.dateDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateDOB.Location = New System.Drawing.Point(360, 152)
        Me.dateDOB.Name = "dateDOB"
        Me.dateDOB.Size = New System.Drawing.Size(110, 22)
        Me.dateDOB.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(10, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Class Admitted"
        '
        'cmbClassAdmittedInto
        '
        Me.cmbClassAdmittedInto.FormattingEnabled = True
        Me.cmbClassAdmittedInto.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClassAdmittedInto.Location = New System.Drawing.Point(130, 180)
        Me.cmbClassAdmittedInto.Name = "cmbClassAdmittedInto"
        Me.cmbClassAdmittedInto.Size = New System.Drawing.Size(340, 24)
        Me.cmbClassAdmittedInto.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(10, 211)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 16)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Academic Year"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(130, 208)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(120, 24)
        Me.cmbAcademicYear.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(260, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Term"
        '
        'cmbTerm
        '
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(360, 208)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(110, 24)
        Me.cmbTerm.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(10, 239)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 16)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Admission Date"
        '
        'dateAdmission
        '
        Me.dateAdmission.CustomFormat = "dd/MM/yyyy"
        Me.dateAdmission.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateAdmission.Location = New System.Drawing.Point(130, 236)
        Me.dateAdmission.Name = "dateAdmission"
        Me.dateAdmission.Size = New System.Drawing.Size(120, 22)
        Me.dateAdmission.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(260, 239)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Status"
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Items.AddRange(New Object() {"Registered", "Quit School", "Alumni"})
        Me.cmbStatus.Location = New System.Drawing.Point(360, 236)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(110, 24)
        Me.cmbStatus.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(10, 267)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(115, 16)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Exit Date"
        '
        'dateExit
        '
        Me.dateExit.CustomFormat = "dd/MM/yyyy"
        Me.dateExit.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateExit.Location = New System.Drawing.Point(130, 264)
        Me.dateExit.Name = "dateExit"
        Me.dateExit.Size = New System.Drawing.Size(120, 22)
        Me.dateExit.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(260, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 16)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Nationality"
        '
        'cmbNationality
        '
        Me.cmbNationality.FormattingEnabled = True
        Me.cmbNationality.Items.AddRange(New Object() {})
        Me.cmbNationality.Location = New System.Drawing.Point(360, 264)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Size = New System.Drawing.Size(110, 24)
        Me.cmbNationality.TabIndex = 29
        '
        'cmdLookupNationality
        '
        Me.cmdLookupNationality.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupNationality.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupNationality.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupNationality.Location = New System.Drawing.Point(475, 263)
        Me.cmdLookupNationality.Name = "cmdLookupNationality"
        Me.cmdLookupNationality.Size = New System.Drawing.Size(30, 24)
        Me.cmdLookupNationality.TabIndex = 30
        Me.cmdLookupNationality.Text = "..."
        Me.ToolTipStud.SetToolTip(Me.cmdLookupNationality, "Look up for Nationality")
        Me.cmdLookupNationality.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(10, 295)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 16)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Mother"
        '
        'txtMotherID
        '
        Me.txtMotherID.Location = New System.Drawing.Point(130, 292)
        Me.txtMotherID.Name = "txtMotherID"
        Me.txtMotherID.ReadOnly = True
        Me.txtMotherID.Size = New System.Drawing.Size(100, 22)
        Me.txtMotherID.TabIndex = 32
        '
        'txtMaternal
        '
        Me.txtMaternal.Location = New System.Drawing.Point(235, 292)
        Me.txtMaternal.Name = "txtMaternal"
        Me.txtMaternal.ReadOnly = True
        Me.txtMaternal.Size = New System.Drawing.Size(235, 22)
        Me.txtMaternal.TabIndex = 33
        '
        'cmdLookupMaternal
        '
        Me.cmdLookupMaternal.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupMaternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupMaternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupMaternal.Location = New System.Drawing.Point(475, 291)
        Me.cmdLookupMaternal.Name = "cmdLookupMaternal"
        Me.cmdLookupMaternal.Size = New System.Drawing.Size(30, 24)
        Me.cmdLookupMaternal.TabIndex = 34
        Me.cmdLookupMaternal.Text = "..."
        Me.ToolTipStud.SetToolTip(Me.cmdLookupMaternal, "Look up for Mother")
        Me.cmdLookupMaternal.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(10, 323)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 16)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Father"
        '
        'txtFatherID
        '
        Me.txtFatherID.Location = New System.Drawing.Point(130, 320)
        Me.txtFatherID.Name = "txtFatherID"
        Me.txtFatherID.ReadOnly = True
        Me.txtFatherID.Size = New System.Drawing.Size(100, 22)
        Me.txtFatherID.TabIndex = 36
        '
        'txtPaternal
        '
        Me.txtPaternal.Location = New System.Drawing.Point(235, 320)
        Me.txtPaternal.Name = "txtPaternal"
        Me.txtPaternal.ReadOnly = True
        Me.txtPaternal.Size = New System.Drawing.Size(235, 22)
        Me.txtPaternal.TabIndex = 37
        '
        'cmdLookupPaternal
        '
        Me.cmdLookupPaternal.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupPaternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupPaternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupPaternal.Location = New System.Drawing.Point(475, 319)
        Me.cmdLookupPaternal.Name = "cmdLookupPaternal"
        Me.cmdLookupPaternal.Size = New System.Drawing.Size(30, 24)
        Me.cmdLookupPaternal.TabIndex = 38
        Me.cmdLookupPaternal.Text = "..."
        Me.ToolTipStud.SetToolTip(Me.cmdLookupPaternal, "Look up for Father")
        Me.cmdLookupPaternal.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(10, 351)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 16)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Guardian"
        '
        'txtGuardianID
        '
        Me.txtGuardianID.Location = New System.Drawing.Point(130, 348)
        Me.txtGuardianID.Name = "txtGuardianID"
        Me.txtGuardianID.ReadOnly = True
        Me.txtGuardianID.Size = New System.Drawing.Size(100, 22)
        Me.txtGuardianID.TabIndex = 40
        '
        'txtGuardian
        '
        Me.txtGuardian.Location = New System.Drawing.Point(235, 348)
        Me.txtGuardian.Name = "txtGuardian"
        Me.txtGuardian.ReadOnly = True
        Me.txtGuardian.Size = New System.Drawing.Size(235, 22)
        Me.txtGuardian.TabIndex = 41
        '
        'cmdLookupGuardian
        '
        Me.cmdLookupGuardian.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupGuardian.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupGuardian.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupGuardian.Location = New System.Drawing.Point(475, 347)
        Me.cmdLookupGuardian.Name = "cmdLookupGuardian"
        Me.cmdLookupGuardian.Size = New System.Drawing.Size(30, 24)
        Me.cmdLookupGuardian.TabIndex = 42
        Me.cmdLookupGuardian.Text = "..."
        Me.ToolTipStud.SetToolTip(Me.cmdLookupGuardian, "Look up for Guardian")
        Me.cmdLookupGuardian.UseVisualStyleBackColor = False
        '
        'picStudent
        '
        Me.picStudent.BackColor = System.Drawing.Color.Silver
        Me.picStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStudent.Location = New System.Drawing.Point(490, 40)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(120, 134)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 43
        Me.picStudent.TabStop = False
        '
        'cmdPicture
        '
        Me.cmdPicture.BackColor = System.Drawing.Color.Silver
        Me.cmdPicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPicture.ForeColor = System.Drawing.Color.Teal
        Me.cmdPicture.Location = New System.Drawing.Point(490, 180)
        Me.cmdPicture.Name = "cmdPicture"
        Me.cmdPicture.Size = New System.Drawing.Size(120, 24)
        Me.cmdPicture.TabIndex = 44
        Me.cmdPicture.Text = "&Photo..."
        Me.ToolTipStud.SetToolTip(Me.cmdPicture, "Select Student's Picture")
        Me.cmdPicture.UseVisualStyleBackColor = False
        '
        'cmdNew
        '
        Me.cmdNew.BackColor = System.Drawing.Color.Silver
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNew.ForeColor = System.Drawing.Color.Teal
        Me.cmdNew.Location = New System.Drawing.Point(320, 424)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(100, 26)
        Me.cmdNew.TabIndex = 45
        Me.cmdNew.Text = "&New"
        Me.ToolTipStud.SetToolTip(Me.cmdNew, "New Student")
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Silver
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(425, 424)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 26)
        Me.cmdSave.TabIndex = 46
        Me.cmdSave.Text = "&Save"
        Me.ToolTipStud.SetToolTip(Me.cmdSave, "Save Student Details")
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.Silver
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(530, 424)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 26)
        Me.cmdClose.TabIndex = 47
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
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
        'frmStudents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(640, 460)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStudents"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Student Registration"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtStudentNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdLookupStudent As System.Windows.Forms.Button
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMiddleName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFullName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dateDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbClassAdmittedInto As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dateAdmission As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dateExit As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbNationality As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLookupNationality As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtMotherID As System.Windows.Forms.TextBox
    Friend WithEvents txtMaternal As System.Windows.Forms.TextBox
    Friend WithEvents cmdLookupMaternal As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtFatherID As System.Windows.Forms.TextBox
    Friend WithEvents txtPaternal As System.Windows.Forms.TextBox
    Friend WithEvents cmdLookupPaternal As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtGuardianID As System.Windows.Forms.TextBox
    Friend WithEvents txtGuardian As System.Windows.Forms.TextBox
    Friend WithEvents cmdLookupGuardian As System.Windows.Forms.Button
    Friend WithEvents picStudent As System.Windows.Forms.PictureBox
    Friend WithEvents cmdPicture As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents ToolTipStud As System.Windows.Forms.ToolTip
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
End Class
