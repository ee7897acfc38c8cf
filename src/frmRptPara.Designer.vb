Partial Class frmRptPara
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptPara))
        Me.cmdOk = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.rdStudent = New System.Windows.Forms.RadioButton
        Me.rdSponsor = New System.Windows.Forms.RadioButton
        Me.rdEnrollment = New System.Windows.Forms.RadioButton
        Me.rdResults = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.picEmployee = New System.Windows.Forms.PictureBox
        Me.rdEmployees = New System.Windows.Forms.RadioButton
        Me.Label55 = New System.Windows.Forms.Label
        Me.picStudent = New System.Windows.Forms.PictureBox
        Me.picSponsor = New System.Windows.Forms.PictureBox
        Me.picEnrol_ = New System.Windows.Forms.PictureBox
        Me.picAssess_ = New System.Windows.Forms.PictureBox
        Me.picRecordTransactions = New System.Windows.Forms.PictureBox
        Me.rdAccounts = New System.Windows.Forms.RadioButton
        Me.panelStudent = New System.Windows.Forms.Panel
        Me.chkPayForOnlyBooks = New System.Windows.Forms.CheckBox
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.pic_Stud = New System.Windows.Forms.PictureBox
        Me.chkPayForFeeding = New System.Windows.Forms.CheckBox
        Me.chkPayForBus = New System.Windows.Forms.CheckBox
        Me.txtSt_Suburb_Name = New System.Windows.Forms.TextBox
        Me.txtSt_City_Name = New System.Windows.Forms.TextBox
        Me.txtSt_No = New System.Windows.Forms.TextBox
        Me.txtSt_District_Name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSt_Health_Name = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSt_Allergies_Name = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSt_Person_Name = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSt_Religion_Name = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSt_PrSch_Name = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtSt_Guardian_Name = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSt_Paternal_Name = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtSt_Maternal_Name = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtSt_SpDiet_Name = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbSt_Region = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmdSt_No = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmdSt_City = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmdSt_Suburb = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmdSt_District = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmdSt_Country = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmdSt_Person = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmdSt_Religion = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmdSt_PrSch = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmdSt_Guardian = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdSt_Paternal = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmdSt_Maternal = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmdSt_SpDiet = New System.Windows.Forms.Button
        Me.txtSt_District = New System.Windows.Forms.TextBox
        Me.cmdSt_BloodGroup = New System.Windows.Forms.Button
        Me.cmbSt_Gender = New System.Windows.Forms.ComboBox
        Me.cmdSt_Allergies = New System.Windows.Forms.Button
        Me.cmbSt_RegAY = New System.Windows.Forms.ComboBox
        Me.txtSt_Guardian = New System.Windows.Forms.TextBox
        Me.dateSt_RegDateFrom = New System.Windows.Forms.DateTimePicker
        Me.cmdSt_Health = New System.Windows.Forms.Button
        Me.dateSt_RegDateTo = New System.Windows.Forms.DateTimePicker
        Me.cmbst_Sickler = New System.Windows.Forms.ComboBox
        Me.cmbSt_Status = New System.Windows.Forms.ComboBox
        Me.txtSt_Allergies = New System.Windows.Forms.TextBox
        Me.txtSt_Suburb = New System.Windows.Forms.TextBox
        Me.txtSt_Health = New System.Windows.Forms.TextBox
        Me.txtSt_City = New System.Windows.Forms.TextBox
        Me.cmbSt_RegTerm = New System.Windows.Forms.ComboBox
        Me.txtSt_Person = New System.Windows.Forms.TextBox
        Me.txtSt_BloodGroup = New System.Windows.Forms.TextBox
        Me.txtSt_Country_Name = New System.Windows.Forms.TextBox
        Me.txtSt_SpDiet = New System.Windows.Forms.TextBox
        Me.txtSt_Country = New System.Windows.Forms.TextBox
        Me.txtSt_Maternal = New System.Windows.Forms.TextBox
        Me.txtSt_Paternal = New System.Windows.Forms.TextBox
        Me.txtSt_PrSch = New System.Windows.Forms.TextBox
        Me.txtSt_Religion = New System.Windows.Forms.TextBox
        Me.cmdRun = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.dateTo = New System.Windows.Forms.DateTimePicker
        Me.cmbUserID = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dateFrom = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lblStudentNom = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmbSelectReport = New System.Windows.Forms.ComboBox
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.myConnection = New System.Data.OleDb.OleDbConnection
        Me.myCommand = New System.Data.OleDb.OleDbCommand
        Me.myDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me._Connection = New System.Data.OleDb.OleDbConnection
        Me._Command = New System.Data.OleDb.OleDbCommand
        Me._DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.panelSponsor = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtsp_Name = New System.Windows.Forms.TextBox
        Me.cmbsp_Gender = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtsp_MaritalStatus_Name = New System.Windows.Forms.TextBox
        Me.txtsp_No = New System.Windows.Forms.TextBox
        Me.cmdsp_No = New System.Windows.Forms.Button
        Me.txtsp_MaritalStatus = New System.Windows.Forms.TextBox
        Me.cmdsp_MaritalStatus = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtsp_BusinessWorkPlace = New System.Windows.Forms.TextBox
        Me.txtsp_BusinessID_Name = New System.Windows.Forms.TextBox
        Me.txtsp_ProfessionWorkPlace = New System.Windows.Forms.TextBox
        Me.txtsp_ProfessionID_Name = New System.Windows.Forms.TextBox
        Me.cmdsp_Business = New System.Windows.Forms.Button
        Me.cmdsp_Profession = New System.Windows.Forms.Button
        Me.txtsp_BusinessID = New System.Windows.Forms.TextBox
        Me.txtsp_ProfessionID = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.panelEnrollment = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.studPic = New System.Windows.Forms.PictureBox
        Me.cmben_term = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.cmben_academicyear = New System.Windows.Forms.ComboBox
        Me.txten_studNo = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmden_studNo = New System.Windows.Forms.Button
        Me.cmden_termcode = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.txten_termcode = New System.Windows.Forms.TextBox
        Me.panelResults = New System.Windows.Forms.Panel
        Me.panelResultNoSummary = New System.Windows.Forms.Panel
        Me.lblStudentName = New System.Windows.Forms.Label
        Me.lblResultCaption = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.pic__stud = New System.Windows.Forms.PictureBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtre_sumTo = New System.Windows.Forms.TextBox
        Me.txtre_sumFrom = New System.Windows.Forms.TextBox
        Me.cmdre_headteacherremarks = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.cmbre_aggregate = New System.Windows.Forms.ComboBox
        Me.txtre_headteacherremark = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtre_attitude = New System.Windows.Forms.TextBox
        Me.cmbre_position = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.cmdre_attitude = New System.Windows.Forms.Button
        Me.cmbre_promoted = New System.Windows.Forms.ComboBox
        Me.cmdre_teacherremarks = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.cmdre_termcode = New System.Windows.Forms.Button
        Me.txtre_teacherremark = New System.Windows.Forms.TextBox
        Me.txtre_termcode = New System.Windows.Forms.TextBox
        Me.txtre_conduct = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.cmdre_StudNo = New System.Windows.Forms.Button
        Me.cmdre_conduct = New System.Windows.Forms.Button
        Me.txtre_StudNo = New System.Windows.Forms.TextBox
        Me.cmdre_interest = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtre_interest = New System.Windows.Forms.TextBox
        Me.panelResultSummary = New System.Windows.Forms.Panel
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.rdEnrollmentIDNumbers = New System.Windows.Forms.RadioButton
        Me.rdIDNumbers = New System.Windows.Forms.RadioButton
        Me.rdNames = New System.Windows.Forms.RadioButton
        Me.panel_Accounts = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.lblBaseAccountID = New System.Windows.Forms.Label
        Me.cmbBaseAccount = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label62 = New System.Windows.Forms.Label
        Me.cmdSelectAccount = New System.Windows.Forms.Button
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.txtAccountID = New System.Windows.Forms.TextBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.pic_ssstu = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtacc_studentID = New System.Windows.Forms.TextBox
        Me.cmdaccStudent = New System.Windows.Forms.Button
        Me.cmdaccTermCode = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtacc_TermCode = New System.Windows.Forms.TextBox
        Me.ToolTipRpt = New System.Windows.Forms.ToolTip(Me.components)
        Me.panelEmployee = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.cmdSuburb = New System.Windows.Forms.Button
        Me.Label79 = New System.Windows.Forms.Label
        Me.cmbSuburb = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.cmbNationality = New System.Windows.Forms.ComboBox
        Me.cmdLookupNationality = New System.Windows.Forms.Button
        Me.sds = New System.Windows.Forms.Label
        Me.chkLocked = New System.Windows.Forms.CheckBox
        Me.cmdEmpType = New System.Windows.Forms.Button
        Me.cmbEmpType = New System.Windows.Forms.ComboBox
        Me.cmdInterest = New System.Windows.Forms.Button
        Me.cmdReligion = New System.Windows.Forms.Button
        Me.cmbInterest = New System.Windows.Forms.ComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.cmbReligion = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.cmdMaritalStatus = New System.Windows.Forms.Button
        Me.cmbMaritalStatus = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.cmbEduLevel = New System.Windows.Forms.ComboBox
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.pic_emp = New System.Windows.Forms.PictureBox
        Me.cmdSalaryItem = New System.Windows.Forms.Button
        Me.txtSalaryItem = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.cmdEmpID = New System.Windows.Forms.Button
        Me.txtEmpID = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.cmbMonth = New System.Windows.Forms.ComboBox
        Me.cmbYear = New System.Windows.Forms.ComboBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.dateEmpTo = New System.Windows.Forms.DateTimePicker
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtNetSalaryTo = New System.Windows.Forms.TextBox
        Me.txtTotalAllowancesTo = New System.Windows.Forms.TextBox
        Me.txtTotalDeductionsTo = New System.Windows.Forms.TextBox
        Me.txtBasicSalaryTo = New System.Windows.Forms.TextBox
        Me.txtNetSalary = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtTotalAllowances = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtTotalDeductions = New System.Windows.Forms.TextBox
        Me.dateEmp = New System.Windows.Forms.DateTimePicker
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtBasicSalary = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSponsor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnrol_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAssess_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRecordTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelStudent.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.pic_Stud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelSponsor.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.panelEnrollment.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.studPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelResults.SuspendLayout()
        Me.panelResultNoSummary.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.pic__stud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelResultSummary.SuspendLayout()
        Me.panel_Accounts.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.pic_ssstu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelEmployee.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.pic_emp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.Silver
        Me.cmdOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOk.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Teal
        Me.cmdOk.Location = New System.Drawing.Point(693, 489)
        Me.cmdOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(97, 27)
        Me.cmdOk.TabIndex = 2
        Me.cmdOk.Text = "&Close"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(357, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "School Report"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rdStudent
        '
        Me.rdStudent.AutoSize = True
        Me.rdStudent.Checked = True
        Me.rdStudent.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdStudent.ForeColor = System.Drawing.Color.Maroon
        Me.rdStudent.Location = New System.Drawing.Point(15, 78)
        Me.rdStudent.Name = "rdStudent"
        Me.rdStudent.Size = New System.Drawing.Size(70, 22)
        Me.rdStudent.TabIndex = 5
        Me.rdStudent.TabStop = True
        Me.rdStudent.Text = "Student"
        Me.rdStudent.UseVisualStyleBackColor = True
        '
        'rdSponsor
        '
        Me.rdSponsor.AutoSize = True
        Me.rdSponsor.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSponsor.ForeColor = System.Drawing.Color.Maroon
        Me.rdSponsor.Location = New System.Drawing.Point(15, 146)
        Me.rdSponsor.Name = "rdSponsor"
        Me.rdSponsor.Size = New System.Drawing.Size(62, 22)
        Me.rdSponsor.TabIndex = 6
        Me.rdSponsor.Text = "Parent"
        Me.rdSponsor.UseVisualStyleBackColor = True
        '
        'rdEnrollment
        '
        Me.rdEnrollment.AutoSize = True
        Me.rdEnrollment.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdEnrollment.ForeColor = System.Drawing.Color.Maroon
        Me.rdEnrollment.Location = New System.Drawing.Point(15, 214)
        Me.rdEnrollment.Name = "rdEnrollment"
        Me.rdEnrollment.Size = New System.Drawing.Size(89, 22)
        Me.rdEnrollment.TabIndex = 7
        Me.rdEnrollment.Text = "Enrollment"
        Me.rdEnrollment.UseVisualStyleBackColor = True
        '
        'rdResults
        '
        Me.rdResults.AutoSize = True
        Me.rdResults.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdResults.ForeColor = System.Drawing.Color.Maroon
        Me.rdResults.Location = New System.Drawing.Point(15, 284)
        Me.rdResults.Name = "rdResults"
        Me.rdResults.Size = New System.Drawing.Size(66, 22)
        Me.rdResults.TabIndex = 8
        Me.rdResults.Text = "Results"
        Me.rdResults.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Location = New System.Drawing.Point(9, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 475)
        Me.Panel1.TabIndex = 9
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.picEmployee)
        Me.Panel10.Controls.Add(Me.rdEmployees)
        Me.Panel10.Controls.Add(Me.Label55)
        Me.Panel10.Controls.Add(Me.picStudent)
        Me.Panel10.Controls.Add(Me.picSponsor)
        Me.Panel10.Controls.Add(Me.picEnrol_)
        Me.Panel10.Controls.Add(Me.picAssess_)
        Me.Panel10.Controls.Add(Me.picRecordTransactions)
        Me.Panel10.Controls.Add(Me.rdAccounts)
        Me.Panel10.Controls.Add(Me.rdResults)
        Me.Panel10.Controls.Add(Me.rdEnrollment)
        Me.Panel10.Controls.Add(Me.rdStudent)
        Me.Panel10.Controls.Add(Me.rdSponsor)
        Me.Panel10.Location = New System.Drawing.Point(11, 11)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(114, 452)
        Me.Panel10.TabIndex = 36
        '
        'picEmployee
        '
        Me.picEmployee.BackColor = System.Drawing.Color.White
        Me.picEmployee.Image = CType(resources.GetObject("picEmployee.Image"), System.Drawing.Image)
        Me.picEmployee.Location = New System.Drawing.Point(27, 373)
        Me.picEmployee.Name = "picEmployee"
        Me.picEmployee.Size = New System.Drawing.Size(51, 48)
        Me.picEmployee.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEmployee.TabIndex = 38
        Me.picEmployee.TabStop = False
        '
        'rdEmployees
        '
        Me.rdEmployees.AutoSize = True
        Me.rdEmployees.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdEmployees.ForeColor = System.Drawing.Color.Maroon
        Me.rdEmployees.Location = New System.Drawing.Point(15, 421)
        Me.rdEmployees.Name = "rdEmployees"
        Me.rdEmployees.Size = New System.Drawing.Size(82, 22)
        Me.rdEmployees.TabIndex = 37
        Me.rdEmployees.Text = "Employee"
        Me.rdEmployees.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Teal
        Me.Label55.Location = New System.Drawing.Point(4, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(107, 18)
        Me.Label55.TabIndex = 36
        Me.Label55.Text = "Report Category"
        '
        'picStudent
        '
        Me.picStudent.Image = CType(resources.GetObject("picStudent.Image"), System.Drawing.Image)
        Me.picStudent.Location = New System.Drawing.Point(29, 32)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(46, 46)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 35
        Me.picStudent.TabStop = False
        '
        'picSponsor
        '
        Me.picSponsor.Image = CType(resources.GetObject("picSponsor.Image"), System.Drawing.Image)
        Me.picSponsor.Location = New System.Drawing.Point(29, 100)
        Me.picSponsor.Name = "picSponsor"
        Me.picSponsor.Size = New System.Drawing.Size(46, 46)
        Me.picSponsor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSponsor.TabIndex = 34
        Me.picSponsor.TabStop = False
        '
        'picEnrol_
        '
        Me.picEnrol_.Image = CType(resources.GetObject("picEnrol_.Image"), System.Drawing.Image)
        Me.picEnrol_.Location = New System.Drawing.Point(29, 168)
        Me.picEnrol_.Name = "picEnrol_"
        Me.picEnrol_.Size = New System.Drawing.Size(46, 46)
        Me.picEnrol_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnrol_.TabIndex = 33
        Me.picEnrol_.TabStop = False
        '
        'picAssess_
        '
        Me.picAssess_.Image = CType(resources.GetObject("picAssess_.Image"), System.Drawing.Image)
        Me.picAssess_.Location = New System.Drawing.Point(29, 236)
        Me.picAssess_.Name = "picAssess_"
        Me.picAssess_.Size = New System.Drawing.Size(51, 48)
        Me.picAssess_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAssess_.TabIndex = 32
        Me.picAssess_.TabStop = False
        '
        'picRecordTransactions
        '
        Me.picRecordTransactions.BackColor = System.Drawing.Color.White
        Me.picRecordTransactions.Image = CType(resources.GetObject("picRecordTransactions.Image"), System.Drawing.Image)
        Me.picRecordTransactions.Location = New System.Drawing.Point(24, 306)
        Me.picRecordTransactions.Name = "picRecordTransactions"
        Me.picRecordTransactions.Size = New System.Drawing.Size(59, 47)
        Me.picRecordTransactions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRecordTransactions.TabIndex = 31
        Me.picRecordTransactions.TabStop = False
        '
        'rdAccounts
        '
        Me.rdAccounts.AutoSize = True
        Me.rdAccounts.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdAccounts.ForeColor = System.Drawing.Color.Maroon
        Me.rdAccounts.Location = New System.Drawing.Point(15, 354)
        Me.rdAccounts.Name = "rdAccounts"
        Me.rdAccounts.Size = New System.Drawing.Size(77, 22)
        Me.rdAccounts.TabIndex = 9
        Me.rdAccounts.Text = "Accounts"
        Me.rdAccounts.UseVisualStyleBackColor = True
        '
        'panelStudent
        '
        Me.panelStudent.BackColor = System.Drawing.Color.DarkGray
        Me.panelStudent.Controls.Add(Me.chkPayForOnlyBooks)
        Me.panelStudent.Controls.Add(Me.Panel20)
        Me.panelStudent.Controls.Add(Me.chkPayForFeeding)
        Me.panelStudent.Controls.Add(Me.chkPayForBus)
        Me.panelStudent.Controls.Add(Me.txtSt_Suburb_Name)
        Me.panelStudent.Controls.Add(Me.txtSt_City_Name)
        Me.panelStudent.Controls.Add(Me.txtSt_No)
        Me.panelStudent.Controls.Add(Me.txtSt_District_Name)
        Me.panelStudent.Controls.Add(Me.Label2)
        Me.panelStudent.Controls.Add(Me.txtSt_Health_Name)
        Me.panelStudent.Controls.Add(Me.Label4)
        Me.panelStudent.Controls.Add(Me.txtSt_Allergies_Name)
        Me.panelStudent.Controls.Add(Me.Label6)
        Me.panelStudent.Controls.Add(Me.txtSt_Person_Name)
        Me.panelStudent.Controls.Add(Me.Label5)
        Me.panelStudent.Controls.Add(Me.txtSt_Religion_Name)
        Me.panelStudent.Controls.Add(Me.Label10)
        Me.panelStudent.Controls.Add(Me.txtSt_PrSch_Name)
        Me.panelStudent.Controls.Add(Me.Label9)
        Me.panelStudent.Controls.Add(Me.txtSt_Guardian_Name)
        Me.panelStudent.Controls.Add(Me.Label8)
        Me.panelStudent.Controls.Add(Me.txtSt_Paternal_Name)
        Me.panelStudent.Controls.Add(Me.Label7)
        Me.panelStudent.Controls.Add(Me.txtSt_Maternal_Name)
        Me.panelStudent.Controls.Add(Me.Label18)
        Me.panelStudent.Controls.Add(Me.txtSt_SpDiet_Name)
        Me.panelStudent.Controls.Add(Me.Label17)
        Me.panelStudent.Controls.Add(Me.cmbSt_Region)
        Me.panelStudent.Controls.Add(Me.Label16)
        Me.panelStudent.Controls.Add(Me.cmdSt_No)
        Me.panelStudent.Controls.Add(Me.Label15)
        Me.panelStudent.Controls.Add(Me.cmdSt_City)
        Me.panelStudent.Controls.Add(Me.Label14)
        Me.panelStudent.Controls.Add(Me.cmdSt_Suburb)
        Me.panelStudent.Controls.Add(Me.Label13)
        Me.panelStudent.Controls.Add(Me.cmdSt_District)
        Me.panelStudent.Controls.Add(Me.Label12)
        Me.panelStudent.Controls.Add(Me.cmdSt_Country)
        Me.panelStudent.Controls.Add(Me.Label11)
        Me.panelStudent.Controls.Add(Me.cmdSt_Person)
        Me.panelStudent.Controls.Add(Me.Label24)
        Me.panelStudent.Controls.Add(Me.cmdSt_Religion)
        Me.panelStudent.Controls.Add(Me.Label23)
        Me.panelStudent.Controls.Add(Me.cmdSt_PrSch)
        Me.panelStudent.Controls.Add(Me.Label22)
        Me.panelStudent.Controls.Add(Me.cmdSt_Guardian)
        Me.panelStudent.Controls.Add(Me.Label21)
        Me.panelStudent.Controls.Add(Me.cmdSt_Paternal)
        Me.panelStudent.Controls.Add(Me.Label20)
        Me.panelStudent.Controls.Add(Me.cmdSt_Maternal)
        Me.panelStudent.Controls.Add(Me.Label19)
        Me.panelStudent.Controls.Add(Me.cmdSt_SpDiet)
        Me.panelStudent.Controls.Add(Me.txtSt_District)
        Me.panelStudent.Controls.Add(Me.cmdSt_BloodGroup)
        Me.panelStudent.Controls.Add(Me.cmbSt_Gender)
        Me.panelStudent.Controls.Add(Me.cmdSt_Allergies)
        Me.panelStudent.Controls.Add(Me.cmbSt_RegAY)
        Me.panelStudent.Controls.Add(Me.txtSt_Guardian)
        Me.panelStudent.Controls.Add(Me.dateSt_RegDateFrom)
        Me.panelStudent.Controls.Add(Me.cmdSt_Health)
        Me.panelStudent.Controls.Add(Me.dateSt_RegDateTo)
        Me.panelStudent.Controls.Add(Me.cmbst_Sickler)
        Me.panelStudent.Controls.Add(Me.cmbSt_Status)
        Me.panelStudent.Controls.Add(Me.txtSt_Allergies)
        Me.panelStudent.Controls.Add(Me.txtSt_Suburb)
        Me.panelStudent.Controls.Add(Me.txtSt_Health)
        Me.panelStudent.Controls.Add(Me.txtSt_City)
        Me.panelStudent.Controls.Add(Me.cmbSt_RegTerm)
        Me.panelStudent.Controls.Add(Me.txtSt_Person)
        Me.panelStudent.Controls.Add(Me.txtSt_BloodGroup)
        Me.panelStudent.Controls.Add(Me.txtSt_Country_Name)
        Me.panelStudent.Controls.Add(Me.txtSt_SpDiet)
        Me.panelStudent.Controls.Add(Me.txtSt_Country)
        Me.panelStudent.Controls.Add(Me.txtSt_Maternal)
        Me.panelStudent.Controls.Add(Me.txtSt_Paternal)
        Me.panelStudent.Controls.Add(Me.txtSt_PrSch)
        Me.panelStudent.Controls.Add(Me.txtSt_Religion)
        Me.panelStudent.Location = New System.Drawing.Point(148, 119)
        Me.panelStudent.Name = "panelStudent"
        Me.panelStudent.Size = New System.Drawing.Size(641, 365)
        Me.panelStudent.TabIndex = 10
        '
        'chkPayForOnlyBooks
        '
        Me.chkPayForOnlyBooks.AutoSize = True
        Me.chkPayForOnlyBooks.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPayForOnlyBooks.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkPayForOnlyBooks.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkPayForOnlyBooks.Location = New System.Drawing.Point(150, 234)
        Me.chkPayForOnlyBooks.Name = "chkPayForOnlyBooks"
        Me.chkPayForOnlyBooks.Size = New System.Drawing.Size(156, 20)
        Me.chkPayForOnlyBooks.TabIndex = 145
        Me.chkPayForOnlyBooks.Text = "School Fees Exempted"
        Me.chkPayForOnlyBooks.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Teal
        Me.Panel20.Controls.Add(Me.pic_Stud)
        Me.Panel20.Location = New System.Drawing.Point(225, 41)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(80, 92)
        Me.Panel20.TabIndex = 144
        '
        'pic_Stud
        '
        Me.pic_Stud.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic_Stud.BackColor = System.Drawing.Color.Transparent
        Me.pic_Stud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Stud.Image = CType(resources.GetObject("pic_Stud.Image"), System.Drawing.Image)
        Me.pic_Stud.Location = New System.Drawing.Point(5, 5)
        Me.pic_Stud.Name = "pic_Stud"
        Me.pic_Stud.Size = New System.Drawing.Size(70, 82)
        Me.pic_Stud.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Stud.TabIndex = 101
        Me.pic_Stud.TabStop = False
        '
        'chkPayForFeeding
        '
        Me.chkPayForFeeding.AutoSize = True
        Me.chkPayForFeeding.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPayForFeeding.Checked = True
        Me.chkPayForFeeding.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPayForFeeding.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkPayForFeeding.Location = New System.Drawing.Point(188, 254)
        Me.chkPayForFeeding.Name = "chkPayForFeeding"
        Me.chkPayForFeeding.Size = New System.Drawing.Size(118, 20)
        Me.chkPayForFeeding.TabIndex = 142
        Me.chkPayForFeeding.Text = "Feeds at School"
        Me.chkPayForFeeding.UseVisualStyleBackColor = True
        '
        'chkPayForBus
        '
        Me.chkPayForBus.AutoSize = True
        Me.chkPayForBus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPayForBus.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkPayForBus.Location = New System.Drawing.Point(192, 274)
        Me.chkPayForBus.Name = "chkPayForBus"
        Me.chkPayForBus.Size = New System.Drawing.Size(114, 20)
        Me.chkPayForBus.TabIndex = 143
        Me.chkPayForBus.Text = "Use School Bus"
        Me.chkPayForBus.UseVisualStyleBackColor = True
        '
        'txtSt_Suburb_Name
        '
        Me.txtSt_Suburb_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Suburb_Name.Location = New System.Drawing.Point(457, 300)
        Me.txtSt_Suburb_Name.Name = "txtSt_Suburb_Name"
        Me.txtSt_Suburb_Name.ReadOnly = True
        Me.txtSt_Suburb_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_Suburb_Name.TabIndex = 66
        '
        'txtSt_City_Name
        '
        Me.txtSt_City_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_City_Name.Location = New System.Drawing.Point(457, 269)
        Me.txtSt_City_Name.Name = "txtSt_City_Name"
        Me.txtSt_City_Name.ReadOnly = True
        Me.txtSt_City_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_City_Name.TabIndex = 66
        '
        'txtSt_No
        '
        Me.txtSt_No.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_No.Location = New System.Drawing.Point(97, 9)
        Me.txtSt_No.Name = "txtSt_No"
        Me.txtSt_No.ReadOnly = True
        Me.txtSt_No.Size = New System.Drawing.Size(209, 23)
        Me.txtSt_No.TabIndex = 66
        '
        'txtSt_District_Name
        '
        Me.txtSt_District_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_District_Name.Location = New System.Drawing.Point(457, 237)
        Me.txtSt_District_Name.Name = "txtSt_District_Name"
        Me.txtSt_District_Name.ReadOnly = True
        Me.txtSt_District_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_District_Name.TabIndex = 66
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Location = New System.Drawing.Point(43, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Gender"
        '
        'txtSt_Health_Name
        '
        Me.txtSt_Health_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Health_Name.Location = New System.Drawing.Point(142, 173)
        Me.txtSt_Health_Name.Name = "txtSt_Health_Name"
        Me.txtSt_Health_Name.ReadOnly = True
        Me.txtSt_Health_Name.Size = New System.Drawing.Size(164, 23)
        Me.txtSt_Health_Name.TabIndex = 66
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Location = New System.Drawing.Point(11, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Reg Aca Year"
        '
        'txtSt_Allergies_Name
        '
        Me.txtSt_Allergies_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Allergies_Name.Location = New System.Drawing.Point(142, 204)
        Me.txtSt_Allergies_Name.Name = "txtSt_Allergies_Name"
        Me.txtSt_Allergies_Name.ReadOnly = True
        Me.txtSt_Allergies_Name.Size = New System.Drawing.Size(164, 23)
        Me.txtSt_Allergies_Name.TabIndex = 66
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(31, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 18)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Reg Term"
        '
        'txtSt_Person_Name
        '
        Me.txtSt_Person_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Person_Name.Location = New System.Drawing.Point(457, 142)
        Me.txtSt_Person_Name.Name = "txtSt_Person_Name"
        Me.txtSt_Person_Name.ReadOnly = True
        Me.txtSt_Person_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_Person_Name.TabIndex = 66
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label5.Location = New System.Drawing.Point(33, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 18)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Reg Date"
        '
        'txtSt_Religion_Name
        '
        Me.txtSt_Religion_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Religion_Name.Location = New System.Drawing.Point(457, 110)
        Me.txtSt_Religion_Name.Name = "txtSt_Religion_Name"
        Me.txtSt_Religion_Name.ReadOnly = True
        Me.txtSt_Religion_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_Religion_Name.TabIndex = 66
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Location = New System.Drawing.Point(47, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 18)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Health"
        '
        'txtSt_PrSch_Name
        '
        Me.txtSt_PrSch_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_PrSch_Name.Location = New System.Drawing.Point(457, 76)
        Me.txtSt_PrSch_Name.Name = "txtSt_PrSch_Name"
        Me.txtSt_PrSch_Name.ReadOnly = True
        Me.txtSt_PrSch_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_PrSch_Name.TabIndex = 66
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.Location = New System.Drawing.Point(35, 206)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 18)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Allergies"
        '
        'txtSt_Guardian_Name
        '
        Me.txtSt_Guardian_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Guardian_Name.Location = New System.Drawing.Point(457, 42)
        Me.txtSt_Guardian_Name.Name = "txtSt_Guardian_Name"
        Me.txtSt_Guardian_Name.ReadOnly = True
        Me.txtSt_Guardian_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_Guardian_Name.TabIndex = 66
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Location = New System.Drawing.Point(46, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Sickler"
        '
        'txtSt_Paternal_Name
        '
        Me.txtSt_Paternal_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Paternal_Name.Location = New System.Drawing.Point(457, 9)
        Me.txtSt_Paternal_Name.Name = "txtSt_Paternal_Name"
        Me.txtSt_Paternal_Name.ReadOnly = True
        Me.txtSt_Paternal_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_Paternal_Name.TabIndex = 66
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label7.Location = New System.Drawing.Point(15, 271)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 18)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Blood Group"
        '
        'txtSt_Maternal_Name
        '
        Me.txtSt_Maternal_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Maternal_Name.Location = New System.Drawing.Point(142, 331)
        Me.txtSt_Maternal_Name.Name = "txtSt_Maternal_Name"
        Me.txtSt_Maternal_Name.ReadOnly = True
        Me.txtSt_Maternal_Name.Size = New System.Drawing.Size(164, 23)
        Me.txtSt_Maternal_Name.TabIndex = 66
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label18.Location = New System.Drawing.Point(16, 302)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 18)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Special Diet"
        '
        'txtSt_SpDiet_Name
        '
        Me.txtSt_SpDiet_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_SpDiet_Name.Location = New System.Drawing.Point(142, 300)
        Me.txtSt_SpDiet_Name.Name = "txtSt_SpDiet_Name"
        Me.txtSt_SpDiet_Name.ReadOnly = True
        Me.txtSt_SpDiet_Name.Size = New System.Drawing.Size(164, 23)
        Me.txtSt_SpDiet_Name.TabIndex = 66
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label17.Location = New System.Drawing.Point(34, 333)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 18)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Maternal"
        '
        'cmbSt_Region
        '
        Me.cmbSt_Region.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSt_Region.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSt_Region.ForeColor = System.Drawing.Color.Teal
        Me.cmbSt_Region.FormattingEnabled = True
        Me.cmbSt_Region.Items.AddRange(New Object() {"", "Central Region", "Western Region", "Greater Accra Region", "Eastern Region", "Ashanti Region", "Northern Region", "Upper East Region", "Upper West Region", "Brong Ahafo Region", "Volta Region", "Other"})
        Me.cmbSt_Region.Location = New System.Drawing.Point(412, 202)
        Me.cmbSt_Region.Name = "cmbSt_Region"
        Me.cmbSt_Region.Size = New System.Drawing.Size(185, 26)
        Me.cmbSt_Region.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label16.Location = New System.Drawing.Point(353, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 18)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Paternal"
        '
        'cmdSt_No
        '
        Me.cmdSt_No.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_No.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_No.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_No.Location = New System.Drawing.Point(307, 10)
        Me.cmdSt_No.Name = "cmdSt_No"
        Me.cmdSt_No.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_No.TabIndex = 0
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_No, "Select Student")
        Me.cmdSt_No.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label15.Location = New System.Drawing.Point(347, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 18)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Guardian"
        '
        'cmdSt_City
        '
        Me.cmdSt_City.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_City.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_City.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_City.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_City.Location = New System.Drawing.Point(598, 270)
        Me.cmdSt_City.Name = "cmdSt_City"
        Me.cmdSt_City.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_City.TabIndex = 20
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_City, "Select City or Town")
        Me.cmdSt_City.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label14.Location = New System.Drawing.Point(335, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 18)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Prev School"
        '
        'cmdSt_Suburb
        '
        Me.cmdSt_Suburb.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Suburb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Suburb.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Suburb.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Suburb.Location = New System.Drawing.Point(598, 301)
        Me.cmdSt_Suburb.Name = "cmdSt_Suburb"
        Me.cmdSt_Suburb.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Suburb.TabIndex = 21
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Suburb, "Select Suburb")
        Me.cmdSt_Suburb.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label13.Location = New System.Drawing.Point(354, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 18)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Religion"
        '
        'cmdSt_District
        '
        Me.cmdSt_District.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_District.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_District.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_District.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_District.Location = New System.Drawing.Point(598, 238)
        Me.cmdSt_District.Name = "cmdSt_District"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
