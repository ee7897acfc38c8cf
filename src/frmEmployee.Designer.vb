Partial Class frmEmployee
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployee))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblCur = New System.Windows.Forms.Label
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.rdAllowance = New System.Windows.Forms.RadioButton
        Me.rdDeductible = New System.Windows.Forms.RadioButton
        Me.rdBasicSalary = New System.Windows.Forms.RadioButton
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.txt_Amount = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txt_PrincipalValue = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.cmb_Principal = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.cmb_Type = New System.Windows.Forms.ComboBox
        Me.txt_Value = New System.Windows.Forms.TextBox
        Me.cmb_Effect = New System.Windows.Forms.ComboBox
        Me.txt_Name = New System.Windows.Forms.TextBox
        Me.lblByUser = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.picEmployee = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtResidentialAddress = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtFatherID = New System.Windows.Forms.TextBox
        Me.txtMotherID = New System.Windows.Forms.TextBox
        Me.cmdLpPaternal = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.cmdLpMaternal = New System.Windows.Forms.Button
        Me.txtHouseNo = New System.Windows.Forms.TextBox
        Me.txtPermanentAddress = New System.Windows.Forms.TextBox
        Me.cmdSuburb = New System.Windows.Forms.Button
        Me.cmdLookupMaternal = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRemarks = New System.Windows.Forms.TextBox
        Me.cmbSuburb = New System.Windows.Forms.ComboBox
        Me.cmdLookupPaternal = New System.Windows.Forms.Button
        Me.cmdCityTown = New System.Windows.Forms.Button
        Me.txtMaternal = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.cmbCityTown = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPaternal = New System.Windows.Forms.TextBox
        Me.cmbNationality = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.cmbDistrict = New System.Windows.Forms.ComboBox
        Me.cmbRegion = New System.Windows.Forms.ComboBox
        Me.cmdLookupDistrict = New System.Windows.Forms.Button
        Me.cmdLookupNationality = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.sds = New System.Windows.Forms.Label
        Me.chkLocked = New System.Windows.Forms.CheckBox
        Me.cmdEmpType = New System.Windows.Forms.Button
        Me.cmbEmpType = New System.Windows.Forms.ComboBox
        Me.cmdInterest = New System.Windows.Forms.Button
        Me.cmdReligion = New System.Windows.Forms.Button
        Me.cmbInterest = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmbReligion = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtContact = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.dateLeave = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.dateEmp = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.cmbAllergies = New System.Windows.Forms.ComboBox
        Me.dateDOB = New System.Windows.Forms.DateTimePicker
        Me.cmdAllergiesLookup = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmdMaritalStatus = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbMaritalStatus = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmdQI = New System.Windows.Forms.Button
        Me.cmbSpecialDiet = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmdLookupSpecialDiet = New System.Windows.Forms.Button
        Me.cmbQInstitution = New System.Windows.Forms.ComboBox
        Me.cmbSickler = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbHealthStatus = New System.Windows.Forms.ComboBox
        Me.cmdHealthStatus = New System.Windows.Forms.Button
        Me.cmbEduLevel = New System.Windows.Forms.ComboBox
        Me.cmdBloodGroup = New System.Windows.Forms.Button
        Me.txtSsnitNo = New System.Windows.Forms.TextBox
        Me.cmbBloodGroup = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtEmpName = New System.Windows.Forms.TextBox
        Me.cmdLogin = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtLogin = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmdEmpID = New System.Windows.Forms.Button
        Me.txtEmpID = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.dgviewer = New System.Windows.Forms.DataGrid
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.txtNetSalary = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTotalAllowances = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtTotalDeductions = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtBasicSalary = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmdPayRoll = New System.Windows.Forms.Button
        Me.panel_DuplicateTerm = New System.Windows.Forms.Panel
        Me.txtNewEmpID = New System.Windows.Forms.TextBox
        Me.cmdAddCurrentFeeStructure = New System.Windows.Forms.Button
        Me.cmdDup = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdUsers = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdManageSalaryStructure = New System.Windows.Forms.Button
        Me.chkDuplicate = New System.Windows.Forms.CheckBox
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.panel_DuplicateTerm.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.DarkGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Maroon
        Me.cmdClose.Location = New System.Drawing.Point(839, 485)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(54, 26)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Ok"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Employee Details"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'myCommand
        '
        Me.myCommand.Connection = Me.myConnection
        '
        'myDataAdapter
        '
        Me.myDataAdapter.DeleteCommand = Me.myCommand
        Me.myDataAdapter.InsertCommand = Me.myCommand
        Me.myDataAdapter.SelectCommand = Me.myCommand
        Me.myDataAdapter.UpdateCommand = Me.myCommand
        '
        '_Command
        '
        Me._Command.Connection = Me._Connection
        '
        '_DataAdapter
        '
        Me._DataAdapter.DeleteCommand = Me._Command
        Me._DataAdapter.InsertCommand = Me._Command
        Me._DataAdapter.SelectCommand = Me._Command
        Me._DataAdapter.UpdateCommand = Me._Command
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.lblCur)
        Me.Panel4.Controls.Add(Me.cmdRemove)
        Me.Panel4.Controls.Add(Me.cmdAdd)
        Me.Panel4.Controls.Add(Me.rdAllowance)
        Me.Panel4.Controls.Add(Me.rdDeductible)
        Me.Panel4.Controls.Add(Me.rdBasicSalary)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.lblByUser)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.dgviewer)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Location = New System.Drawing.Point(2, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(891, 468)
        Me.Panel4.TabIndex = 102
        '
        'lblCur
        '
        Me.lblCur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCur.ForeColor = System.Drawing.Color.Teal
        Me.lblCur.Location = New System.Drawing.Point(365, 8)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(350, 16)
        Me.lblCur.TabIndex = 207
        Me.lblCur.Text = "..."
        Me.lblCur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdRemove
        '
        Me.cmdRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRemove.BackColor = System.Drawing.Color.Silver
        Me.cmdRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRemove.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdRemove.ForeColor = System.Drawing.Color.Teal
        Me.cmdRemove.Location = New System.Drawing.Point(843, 195)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(39, 29)
        Me.cmdRemove.TabIndex = 206
        Me.cmdRemove.Text = "-"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdRemove, "Click to remove selected salary details from list")
        Me.cmdRemove.UseVisualStyleBackColor = False
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.BackColor = System.Drawing.Color.Silver
        Me.cmdAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdd.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdAdd.ForeColor = System.Drawing.Color.Teal
        Me.cmdAdd.Location = New System.Drawing.Point(799, 195)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(39, 29)
        Me.cmdAdd.TabIndex = 205
        Me.cmdAdd.Text = "+"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAdd, "Click to add salary details")
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'rdAllowance
        '
        Me.rdAllowance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdAllowance.AutoSize = True
        Me.rdAllowance.BackColor = System.Drawing.Color.Teal
        Me.rdAllowance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdAllowance.ForeColor = System.Drawing.Color.White
        Me.rdAllowance.Location = New System.Drawing.Point(721, 95)
        Me.rdAllowance.Name = "rdAllowance"
        Me.rdAllowance.Size = New System.Drawing.Size(73, 17)
        Me.rdAllowance.TabIndex = 199
        Me.rdAllowance.TabStop = True
        Me.rdAllowance.Text = "Allowance"
        Me.rdAllowance.UseVisualStyleBackColor = False
        '
        'rdDeductible
        '
        Me.rdDeductible.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdDeductible.AutoSize = True
        Me.rdDeductible.BackColor = System.Drawing.Color.Teal
        Me.rdDeductible.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdDeductible.ForeColor = System.Drawing.Color.White
        Me.rdDeductible.Location = New System.Drawing.Point(640, 95)
        Me.rdDeductible.Name = "rdDeductible"
        Me.rdDeductible.Size = New System.Drawing.Size(75, 17)
        Me.rdDeductible.TabIndex = 198
        Me.rdDeductible.TabStop = True
        Me.rdDeductible.Text = "Deductible"
        Me.rdDeductible.UseVisualStyleBackColor = False
        '
        'rdBasicSalary
        '
        Me.rdBasicSalary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdBasicSalary.AutoSize = True
        Me.rdBasicSalary.BackColor = System.Drawing.Color.Teal
        Me.rdBasicSalary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdBasicSalary.ForeColor = System.Drawing.Color.White
        Me.rdBasicSalary.Location = New System.Drawing.Point(552, 95)
        Me.rdBasicSalary.Name = "rdBasicSalary"
        Me.rdBasicSalary.Size = New System.Drawing.Size(82, 17)
        Me.rdBasicSalary.TabIndex = 197
        Me.rdBasicSalary.TabStop = True
        Me.rdBasicSalary.Text = "Basic Salary"
        Me.rdBasicSalary.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.SlateGray
        Me.Panel7.Controls.Add(Me.Label44)
        Me.Panel7.Controls.Add(Me.txt_Amount)
        Me.Panel7.Controls.Add(Me.Label43)
        Me.Panel7.Controls.Add(Me.txt_PrincipalValue)
        Me.Panel7.Controls.Add(Me.Label42)
        Me.Panel7.Controls.Add(Me.cmb_Principal)
        Me.Panel7.Controls.Add(Me.Label41)
        Me.Panel7.Controls.Add(Me.Label40)
        Me.Panel7.Controls.Add(Me.Label39)
        Me.Panel7.Controls.Add(Me.Label37)
        Me.Panel7.Controls.Add(Me.cmb_Type)
        Me.Panel7.Controls.Add(Me.txt_Value)
        Me.Panel7.Controls.Add(Me.cmb_Effect)
        Me.Panel7.Controls.Add(Me.txt_Name)
        Me.Panel7.Location = New System.Drawing.Point(368, 232)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(515, 52)
        Me.Panel7.TabIndex = 204
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(459, 3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 18)
        Me.Label44.TabIndex = 213
        Me.Label44.Text = "Amount"
        '
        'txt_Amount
        '
        Me.txt_Amount.Enabled = False
        Me.txt_Amount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Amount.ForeColor = System.Drawing.Color.Teal
        Me.txt_Amount.Location = New System.Drawing.Point(462, 23)
        Me.txt_Amount.Name = "txt_Amount"
        Me.txt_Amount.ReadOnly = True
        Me.txt_Amount.Size = New System.Drawing.Size(48, 21)
        Me.txt_Amount.TabIndex = 212
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(411, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 18)
        Me.Label43.TabIndex = 211
        Me.Label43.Text = "P Value"
        Me.ToolTipFeeMgt.SetToolTip(Me.Label43, "Principal Value")
        '
        'txt_PrincipalValue
        '
        Me.txt_PrincipalValue.Enabled = False
        Me.txt_PrincipalValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PrincipalValue.ForeColor = System.Drawing.Color.Teal
        Me.txt_PrincipalValue.Location = New System.Drawing.Point(414, 23)
        Me.txt_PrincipalValue.Name = "txt_PrincipalValue"
        Me.txt_PrincipalValue.ReadOnly = True
        Me.txt_PrincipalValue.Size = New System.Drawing.Size(48, 21)
        Me.txt_PrincipalValue.TabIndex = 210
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(319, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(57, 18)
        Me.Label42.TabIndex = 209
        Me.Label42.Text = "Principal"
        '
        'cmb_Principal
        '
        Me.cmb_Principal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Principal.Enabled = False
        Me.cmb_Principal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Principal.ForeColor = System.Drawing.Color.Teal
        Me.cmb_Principal.FormattingEnabled = True
        Me.cmb_Principal.Items.AddRange(New Object() {"", "Basic Salary", "Zero", "Remaining"})
        Me.cmb_Principal.Location = New System.Drawing.Point(322, 23)
        Me.cmb_Principal.Name = "cmb_Principal"
        Me.cmb_Principal.Size = New System.Drawing.Size(92, 21)
        Me.cmb_Principal.TabIndex = 208
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(226, 3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 18)
        Me.Label41.TabIndex = 207
        Me.Label41.Text = "Type"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(117, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 18)
        Me.Label40.TabIndex = 206
        Me.Label40.Text = "Value"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(156, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 18)
        Me.Label39.TabIndex = 205
        Me.Label39.Text = "C or %"
        Me.ToolTipFeeMgt.SetToolTip(Me.Label39, "C - Constact or % Percentage")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(2, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 18)
        Me.Label37.TabIndex = 204
        Me.Label37.Text = "Salary Item"
        '
        'cmb_Type
        '
        Me.cmb_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Type.Enabled = False
        Me.cmb_Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Type.ForeColor = System.Drawing.Color.Teal
        Me.cmb_Type.FormattingEnabled = True
        Me.cmb_Type.Items.AddRange(New Object() {"", "Basic Salary", "Allowance", "Deductible"})
        Me.cmb_Type.Location = New System.Drawing.Point(229, 23)
        Me.cmb_Type.Name = "cmb_Type"
        Me.cmb_Type.Size = New System.Drawing.Size(93, 21)
        Me.cmb_Type.TabIndex = 203
        '
        'txt_Value
        '
        Me.txt_Value.Enabled = False
        Me.txt_Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Value.ForeColor = System.Drawing.Color.Teal
        Me.txt_Value.Location = New System.Drawing.Point(120, 23)
        Me.txt_Value.Name = "txt_Value"
        Me.txt_Value.ReadOnly = True
        Me.txt_Value.Size = New System.Drawing.Size(39, 21)
        Me.txt_Value.TabIndex = 202
        '
        'cmb_Effect
        '
        Me.cmb_Effect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Effect.Enabled = False
        Me.cmb_Effect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Effect.ForeColor = System.Drawing.Color.Teal
        Me.cmb_Effect.FormattingEnabled = True
        Me.cmb_Effect.Items.AddRange(New Object() {"", "Percent", "Value"})
        Me.cmb_Effect.Location = New System.Drawing.Point(159, 23)
        Me.cmb_Effect.Name = "cmb_Effect"
        Me.cmb_Effect.Size = New System.Drawing.Size(70, 21)
        Me.cmb_Effect.TabIndex = 201
        '
        'txt_Name
        '
        Me.txt_Name.Enabled = False
        Me.txt_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Name.ForeColor = System.Drawing.Color.Teal
        Me.txt_Name.Location = New System.Drawing.Point(5, 23)
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.ReadOnly = True
        Me.txt_Name.Size = New System.Drawing.Size(115, 21)
        Me.txt_Name.TabIndex = 200
        Me.ToolTipFeeMgt.SetToolTip(Me.txt_Name, "Name of Allowance or Deductible")
        '
        'lblByUser
        '
        Me.lblByUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblByUser.ForeColor = System.Drawing.Color.Teal
        Me.lblByUser.Location = New System.Drawing.Point(701, 8)
        Me.lblByUser.Name = "lblByUser"
        Me.lblByUser.Size = New System.Drawing.Size(181, 16)
        Me.lblByUser.TabIndex = 196
        Me.lblByUser.Text = "..."
        Me.lblByUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.Teal
        Me.Panel6.Controls.Add(Me.picEmployee)
        Me.Panel6.Location = New System.Drawing.Point(798, 95)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(85, 95)
        Me.Panel6.TabIndex = 153
        '
        'picEmployee
        '
        Me.picEmployee.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picEmployee.BackColor = System.Drawing.Color.Silver
        Me.picEmployee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picEmployee.Location = New System.Drawing.Point(4, 4)
        Me.picEmployee.Name = "picEmployee"
        Me.picEmployee.Size = New System.Drawing.Size(77, 87)
        Me.picEmployee.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEmployee.TabIndex = 152
        Me.picEmployee.TabStop = False
        Me.ToolTipFeeMgt.SetToolTip(Me.picEmployee, "Click to select employee picture")
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.txtResidentialAddress)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.txtFatherID)
        Me.Panel5.Controls.Add(Me.txtMotherID)
        Me.Panel5.Controls.Add(Me.cmdLpPaternal)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.cmdLpMaternal)
        Me.Panel5.Controls.Add(Me.txtHouseNo)
        Me.Panel5.Controls.Add(Me.txtPermanentAddress)
        Me.Panel5.Controls.Add(Me.cmdSuburb)
        Me.Panel5.Controls.Add(Me.cmdLookupMaternal)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.txtRemarks)
        Me.Panel5.Controls.Add(Me.cmbSuburb)
        Me.Panel5.Controls.Add(Me.cmdLookupPaternal)
        Me.Panel5.Controls.Add(Me.cmdCityTown)
        Me.Panel5.Controls.Add(Me.txtMaternal)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.cmbCityTown)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.txtPaternal)
        Me.Panel5.Controls.Add(Me.cmbNationality)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.cmbDistrict)
        Me.Panel5.Controls.Add(Me.cmbRegion)
        Me.Panel5.Controls.Add(Me.cmdLookupDistrict)
        Me.Panel5.Controls.Add(Me.cmdLookupNationality)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Location = New System.Drawing.Point(368, 292)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(515, 168)
        Me.Panel5.TabIndex = 151
        '
        'txtResidentialAddress
        '
        Me.txtResidentialAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResidentialAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResidentialAddress.Location = New System.Drawing.Point(10, 19)
        Me.txtResidentialAddress.Multiline = True
        Me.txtResidentialAddress.Name = "txtResidentialAddress"
        Me.txtResidentialAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResidentialAddress.Size = New System.Drawing.Size(115, 35)
        Me.txtResidentialAddress.TabIndex = 189
        Me.ToolTipFeeMgt.SetToolTip(Me.txtResidentialAddress, "Enter employee current residential address location")
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Teal
        Me.Label36.Location = New System.Drawing.Point(8, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 16)
        Me.Label36.TabIndex = 190
        Me.Label36.Text = "Residential Address"
        '
        'txtFatherID
        '
        Me.txtFatherID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFatherID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFatherID.ForeColor = System.Drawing.Color.Teal
        Me.txtFatherID.Location = New System.Drawing.Point(200, 34)
        Me.txtFatherID.Name = "txtFatherID"
        Me.txtFatherID.ReadOnly = True
        Me.txtFatherID.Size = New System.Drawing.Size(58, 22)
        Me.txtFatherID.TabIndex = 178
        '
        'txtMotherID
        '
        Me.txtMotherID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMotherID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMotherID.ForeColor = System.Drawing.Color.Teal
        Me.txtMotherID.Location = New System.Drawing.Point(200, 10)
        Me.txtMotherID.Name = "txtMotherID"
        Me.txtMotherID.ReadOnly = True
        Me.txtMotherID.Size = New System.Drawing.Size(58, 22)
        Me.txtMotherID.TabIndex = 177
        '
        'cmdLpPaternal
        '
        Me.cmdLpPaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLpPaternal.BackColor = System.Drawing.Color.Silver
        Me.cmdLpPaternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLpPaternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLpPaternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdLpPaternal.Location = New System.Drawing.Point(480, 35)
        Me.cmdLpPaternal.Name = "cmdLpPaternal"
        Me.cmdLpPaternal.Size = New System.Drawing.Size(24, 20)
        Me.cmdLpPaternal.TabIndex = 1
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLpPaternal, "Click to update father details")
        Me.cmdLpPaternal.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Teal
        Me.Label29.Location = New System.Drawing.Point(9, 105)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 16)
        Me.Label29.TabIndex = 173
        Me.Label29.Text = "Remarks"
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label32.ForeColor = System.Drawing.Color.Teal
        Me.Label32.Location = New System.Drawing.Point(142, 138)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 16)
        Me.Label32.TabIndex = 188
        Me.Label32.Text = "House #"
        '
        'cmdLpMaternal
        '
        Me.cmdLpMaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLpMaternal.BackColor = System.Drawing.Color.Silver
        Me.cmdLpMaternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLpMaternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLpMaternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdLpMaternal.Location = New System.Drawing.Point(480, 11)
        Me.cmdLpMaternal.Name = "cmdLpMaternal"
        Me.cmdLpMaternal.Size = New System.Drawing.Size(24, 20)
        Me.cmdLpMaternal.TabIndex = 0
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLpMaternal, "Click to update mother details")
        Me.cmdLpMaternal.UseVisualStyleBackColor = False
        '
        'txtHouseNo
        '
        Me.txtHouseNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHouseNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHouseNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHouseNo.ForeColor = System.Drawing.Color.Teal
        Me.txtHouseNo.Location = New System.Drawing.Point(200, 135)
        Me.txtHouseNo.Name = "txtHouseNo"
        Me.txtHouseNo.Size = New System.Drawing.Size(97, 22)
        Me.txtHouseNo.TabIndex = 15
        '
        'txtPermanentAddress
        '
        Me.txtPermanentAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPermanentAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPermanentAddress.Location = New System.Drawing.Point(11, 70)
        Me.txtPermanentAddress.Multiline = True
        Me.txtPermanentAddress.Name = "txtPermanentAddress"
        Me.txtPermanentAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPermanentAddress.Size = New System.Drawing.Size(115, 35)
        Me.txtPermanentAddress.TabIndex = 4
        Me.ToolTipFeeMgt.SetToolTip(Me.txtPermanentAddress, "Enter Permanent Address Location or Post Office Box")
        '
        'cmdSuburb
        '
        Me.cmdSuburb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSuburb.BackColor = System.Drawing.Color.Silver
        Me.cmdSuburb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSuburb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSuburb.ForeColor = System.Drawing.Color.Teal
        Me.cmdSuburb.Location = New System.Drawing.Point(480, 136)
        Me.cmdSuburb.Name = "cmdSuburb"
        Me.cmdSuburb.Size = New System.Drawing.Size(24, 20)
        Me.cmdSuburb.TabIndex = 14
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdSuburb, "Select Suburb")
        Me.cmdSuburb.UseVisualStyleBackColor = False
        '
        'cmdLookupMaternal
        '
        Me.cmdLookupMaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupMaternal.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupMaternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupMaternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupMaternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupMaternal.Location = New System.Drawing.Point(452, 13)
        Me.cmdLookupMaternal.Name = "cmdLookupMaternal"
        Me.cmdLookupMaternal.Size = New System.Drawing.Size(24, 16)
        Me.cmdLookupMaternal.TabIndex = 3
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupMaternal, "Select Mother")
        Me.cmdLookupMaternal.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(330, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 187
        Me.Label4.Text = "Suburb"
        '
        'txtRemarks
        '
        Me.txtRemarks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks.Location = New System.Drawing.Point(11, 121)
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRemarks.Size = New System.Drawing.Size(115, 35)
        Me.txtRemarks.TabIndex = 5
        Me.ToolTipFeeMgt.SetToolTip(Me.txtRemarks, "Enter employee remarks or description")
        '
        'cmbSuburb
        '
        Me.cmbSuburb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSuburb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSuburb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSuburb.ForeColor = System.Drawing.Color.Teal
        Me.cmbSuburb.FormattingEnabled = True
        Me.cmbSuburb.Location = New System.Drawing.Point(381, 135)
        Me.cmbSuburb.Name = "cmbSuburb"
        Me.cmbSuburb.Size = New System.Drawing.Size(97, 22)
        Me.cmbSuburb.TabIndex = 13
        '
        'cmdLookupPaternal
        '
        Me.cmdLookupPaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupPaternal.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupPaternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupPaternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupPaternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupPaternal.Location = New System.Drawing.Point(452, 37)
        Me.cmdLookupPaternal.Name = "cmdLookupPaternal"
        Me.cmdLookupPaternal.Size = New System.Drawing.Size(24, 16)
        Me.cmdLookupPaternal.TabIndex = 2
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupPaternal, "Select Father")
        Me.cmdLookupPaternal.UseVisualStyleBackColor = False
        '
        'cmdCityTown
        '
        Me.cmdCityTown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCityTown.BackColor = System.Drawing.Color.Silver
        Me.cmdCityTown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCityTown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCityTown.ForeColor = System.Drawing.Color.Teal
        Me.cmdCityTown.Location = New System.Drawing.Point(480, 111)
        Me.cmdCityTown.Name = "cmdCityTown"
        Me.cmdCityTown.Size = New System.Drawing.Size(24, 20)
        Me.cmdCityTown.TabIndex = 12
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdCityTown, "Select City/Town")
        Me.cmdCityTown.UseVisualStyleBackColor = False
        '
        'txtMaternal
        '
        Me.txtMaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMaternal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaternal.ForeColor = System.Drawing.Color.Teal
        Me.txtMaternal.Location = New System.Drawing.Point(259, 10)
        Me.txtMaternal.Name = "txtMaternal"
        Me.txtMaternal.ReadOnly = True
        Me.txtMaternal.Size = New System.Drawing.Size(220, 22)
        Me.txtMaternal.TabIndex = 169
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(313, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 16)
        Me.Label5.TabIndex = 186
        Me.Label5.Text = "City/Town"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Teal
        Me.Label23.Location = New System.Drawing.Point(9, 54)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 16)
        Me.Label23.TabIndex = 162
        Me.Label23.Text = "Permanent Address"
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label30.ForeColor = System.Drawing.Color.Teal
        Me.Label30.Location = New System.Drawing.Point(150, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 16)
        Me.Label30.TabIndex = 173
        Me.Label30.Text = "Mother"
        '
        'cmbCityTown
        '
        Me.cmbCityTown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCityTown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCityTown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCityTown.ForeColor = System.Drawing.Color.Teal
        Me.cmbCityTown.FormattingEnabled = True
        Me.cmbCityTown.Location = New System.Drawing.Point(381, 110)
        Me.cmbCityTown.Name = "cmbCityTown"
        Me.cmbCityTown.Size = New System.Drawing.Size(97, 22)
        Me.cmbCityTown.TabIndex = 11
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label31.ForeColor = System.Drawing.Color.Teal
        Me.Label31.Location = New System.Drawing.Point(153, 37)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 16)
        Me.Label31.TabIndex = 174
        Me.Label31.Text = "Father"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(131, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 16)
        Me.Label6.TabIndex = 185
        Me.Label6.Text = "Nationality"
        '
        'txtPaternal
        '
        Me.txtPaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPaternal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaternal.ForeColor = System.Drawing.Color.Teal
        Me.txtPaternal.Location = New System.Drawing.Point(259, 34)
        Me.txtPaternal.Name = "txtPaternal"
        Me.txtPaternal.ReadOnly = True
        Me.txtPaternal.Size = New System.Drawing.Size(220, 22)
        Me.txtPaternal.TabIndex = 171
        '
        'cmbNationality
        '
        Me.cmbNationality.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNationality.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNationality.ForeColor = System.Drawing.Color.Teal
        Me.cmbNationality.FormattingEnabled = True
        Me.cmbNationality.Location = New System.Drawing.Point(200, 85)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Size = New System.Drawing.Size(97, 22)
        Me.cmbNationality.TabIndex = 6
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label33.ForeColor = System.Drawing.Color.Teal
        Me.Label33.Location = New System.Drawing.Point(151, 113)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 16)
        Me.Label33.TabIndex = 183
        Me.Label33.Text = "Region"
        '
        'cmbDistrict
        '
        Me.cmbDistrict.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDistrict.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDistrict.ForeColor = System.Drawing.Color.Teal
        Me.cmbDistrict.FormattingEnabled = True
        Me.cmbDistrict.Location = New System.Drawing.Point(381, 85)
        Me.cmbDistrict.Name = "cmbDistrict"
        Me.cmbDistrict.Size = New System.Drawing.Size(97, 22)
        Me.cmbDistrict.TabIndex = 9
        '
        'cmbRegion
        '
        Me.cmbRegion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbRegion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRegion.ForeColor = System.Drawing.Color.Teal
        Me.cmbRegion.FormattingEnabled = True
        Me.cmbRegion.Items.AddRange(New Object() {"", "Central Region", "Western Region", "Greater Accra Region", "Eastern Region", "Ashanti Region", "Northern Region", "Upper East Region", "Upper West Region", "Brong Ahafo Region", "Volta Region", "Other"})
        Me.cmbRegion.Location = New System.Drawing.Point(200, 110)
        Me.cmbRegion.Name = "cmbRegion"
        Me.cmbRegion.Size = New System.Drawing.Size(97, 22)
        Me.cmbRegion.TabIndex = 8
        '
        'cmdLookupDistrict
        '
        Me.cmdLookupDistrict.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupDistrict.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupDistrict.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupDistrict.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupDistrict.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupDistrict.Location = New System.Drawing.Point(480, 86)
        Me.cmdLookupDistrict.Name = "cmdLookupDistrict"
        Me.cmdLookupDistrict.Size = New System.Drawing.Size(24, 20)
        Me.cmdLookupDistrict.TabIndex = 10
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupDistrict, "Select District")
        Me.cmdLookupDistrict.UseVisualStyleBackColor = False
        '
        'cmdLookupNationality
        '
        Me.cmdLookupNationality.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupNationality.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupNationality.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupNationality.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupNationality.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupNationality.Location = New System.Drawing.Point(299, 86)
        Me.cmdLookupNationality.Name = "cmdLookupNationality"
        Me.cmdLookupNationality.Size = New System.Drawing.Size(24, 20)
        Me.cmdLookupNationality.TabIndex = 7
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupNationality, "Select Nationality")
        Me.cmdLookupNationality.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label34.ForeColor = System.Drawing.Color.Teal
        Me.Label34.Location = New System.Drawing.Point(332, 88)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 16)
        Me.Label34.TabIndex = 184
        Me.Label34.Text = "District"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.sds)
        Me.Panel2.Controls.Add(Me.chkLocked)
        Me.Panel2.Controls.Add(Me.cmdEmpType)
        Me.Panel2.Controls.Add(Me.cmbEmpType)
        Me.Panel2.Controls.Add(Me.cmdInterest)
        Me.Panel2.Controls.Add(Me.cmdReligion)
        Me.Panel2.Controls.Add(Me.cmbInterest)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.cmbReligion)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.txtContact)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.txtEmail)
        Me.Panel2.Controls.Add(Me.dateLeave)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.dateEmp)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.cmbAllergies)
        Me.Panel2.Controls.Add(Me.dateDOB)
        Me.Panel2.Controls.Add(Me.cmdAllergiesLookup)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.cmdMaritalStatus)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.cmbMaritalStatus)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.cmdQI)
        Me.Panel2.Controls.Add(Me.cmbSpecialDiet)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.cmdLookupSpecialDiet)
        Me.Panel2.Controls.Add(Me.cmbQInstitution)
        Me.Panel2.Controls.Add(Me.cmbSickler)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.cmbHealthStatus)
        Me.Panel2.Controls.Add(Me.cmdHealthStatus)
        Me.Panel2.Controls.Add(Me.cmbEduLevel)
        Me.Panel2.Controls.Add(Me.cmdBloodGroup)
        Me.Panel2.Controls.Add(Me.txtSsnitNo)
        Me.Panel2.Controls.Add(Me.cmbBloodGroup)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.cmbGender)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Location = New System.Drawing.Point(8, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 365)
        Me.Panel2.TabIndex = 131
        '
        'sds
        '
        Me.sds.AutoSize = True
        Me.sds.ForeColor = System.Drawing.Color.Teal
        Me.sds.Location = New System.Drawing.Point(169, 235)
        Me.sds.Name = "sds"
        Me.sds.Size = New System.Drawing.Size(95, 16)
        Me.sds.TabIndex = 193
        Me.sds.Text = "Employee Type"
        '
        'chkLocked
        '
        Me.chkLocked.AutoSize = True
        Me.chkLocked.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkLocked.ForeColor = System.Drawing.Color.Teal
        Me.chkLocked.Location = New System.Drawing.Point(285, 6)
        Me.chkLocked.Name = "chkLocked"
        Me.chkLocked.Size = New System.Drawing.Size(66, 20)
        Me.chkLocked.TabIndex = 5
        Me.chkLocked.Text = "Locked"
        Me.chkLocked.UseVisualStyleBackColor = True
        '
        'cmdEmpType
        '
        Me.cmdEmpType.BackColor = System.Drawing.Color.Silver
        Me.cmdEmpType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEmpType.ForeColor = System.Drawing.Color.Teal
        Me.cmdEmpType.Location = New System.Drawing.Point(328, 252)
        Me.cmdEmpType.Name = "cmdEmpType"
        Me.cmdEmpType.Size = New System.Drawing.Size(23, 20)
        Me.cmdEmpType.TabIndex = 194
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdEmpType, "Select Blood Group")
        Me.cmdEmpType.UseVisualStyleBackColor = False
        '
        'cmbEmpType
        '
        Me.cmbEmpType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmpType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEmpType.ForeColor = System.Drawing.Color.Teal
        Me.cmbEmpType.FormattingEnabled = True
        Me.cmbEmpType.Location = New System.Drawing.Point(170, 251)
        Me.cmbEmpType.Name = "cmbEmpType"
        Me.cmbEmpType.Size = New System.Drawing.Size(156, 22)
        Me.cmbEmpType.TabIndex = 192
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbEmpType, "Teachers, Cooks etc")
        '
        'cmdInterest
        '
        Me.cmdInterest.BackColor = System.Drawing.Color.Silver
        Me.cmdInterest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInterest.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInterest.ForeColor = System.Drawing.Color.Teal
        Me.cmdInterest.Location = New System.Drawing.Point(328, 138)
        Me.cmdInterest.Name = "cmdInterest"
        Me.cmdInterest.Size = New System.Drawing.Size(23, 20)
        Me.cmdInterest.TabIndex = 15
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdInterest, "Select Subject Area")
        Me.cmdInterest.UseVisualStyleBackColor = False
        '
        'cmdReligion
        '
        Me.cmdReligion.BackColor = System.Drawing.Color.Silver
        Me.cmdReligion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReligion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReligion.ForeColor = System.Drawing.Color.Teal
        Me.cmdReligion.Location = New System.Drawing.Point(143, 252)
        Me.cmdReligion.Name = "cmdReligion"
        Me.cmdReligion.Size = New System.Drawing.Size(23, 20)
        Me.cmdReligion.TabIndex = 8
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdReligion, "Select Religion")
        Me.cmdReligion.UseVisualStyleBackColor = False
        '
        'cmbInterest
        '
        Me.cmbInterest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInterest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInterest.FormattingEnabled = True
        Me.cmbInterest.Location = New System.Drawing.Point(170, 137)
        Me.cmbInterest.Name = "cmbInterest"
        Me.cmbInterest.Size = New System.Drawing.Size(156, 22)
        Me.cmbInterest.TabIndex = 14
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbInterest, "Subject area or any interest of employee")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label35.ForeColor = System.Drawing.Color.Teal
        Me.Label35.Location = New System.Drawing.Point(169, 121)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(88, 16)
        Me.Label35.TabIndex = 191
        Me.Label35.Text = "Subjects Area"
        '
        'cmbReligion
        '
        Me.cmbReligion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReligion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbReligion.ForeColor = System.Drawing.Color.Teal
        Me.cmbReligion.FormattingEnabled = True
        Me.cmbReligion.Location = New System.Drawing.Point(14, 251)
        Me.cmbReligion.Name = "cmbReligion"
        Me.cmbReligion.Size = New System.Drawing.Size(127, 22)
        Me.cmbReligion.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label28.ForeColor = System.Drawing.Color.Teal
        Me.Label28.Location = New System.Drawing.Point(12, 235)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 16)
        Me.Label28.TabIndex = 169
        Me.Label28.Text = "Religion"
        '
        'txtContact
        '
        Me.txtContact.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContact.Location = New System.Drawing.Point(14, 175)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(127, 22)
        Me.txtContact.TabIndex = 5
        Me.ToolTipFeeMgt.SetToolTip(Me.txtContact, "Mobile or Landline up to 3 numbers")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Teal
        Me.Label25.Location = New System.Drawing.Point(12, 159)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 16)
        Me.Label25.TabIndex = 161
        Me.Label25.Text = "Contact"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Teal
        Me.Label24.Location = New System.Drawing.Point(12, 197)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(39, 16)
        Me.Label24.TabIndex = 163
        Me.Label24.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(14, 213)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(127, 22)
        Me.txtEmail.TabIndex = 6
        Me.ToolTipFeeMgt.SetToolTip(Me.txtEmail, "Email address")
        '
        'dateLeave
        '
        Me.dateLeave.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateLeave.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateLeave.CustomFormat = "dd/MM/yyyy"
        Me.dateLeave.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dateLeave.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateLeave.Location = New System.Drawing.Point(15, 329)
        Me.dateLeave.Name = "dateLeave"
        Me.dateLeave.Size = New System.Drawing.Size(126, 22)
        Me.dateLeave.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(12, 313)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "Date of Leaving"
        '
        'dateEmp
        '
        Me.dateEmp.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateEmp.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateEmp.CustomFormat = "dd/MM/yyyy"
        Me.dateEmp.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dateEmp.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateEmp.Location = New System.Drawing.Point(14, 289)
        Me.dateEmp.Name = "dateEmp"
        Me.dateEmp.Size = New System.Drawing.Size(126, 22)
        Me.dateEmp.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(12, 273)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 16)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "Date Employed"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Teal
        Me.Label38.Location = New System.Drawing.Point(169, 273)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 16)
        Me.Label38.TabIndex = 23
        Me.Label38.Text = "Allergies"
        '
        'cmbAllergies
        '
        Me.cmbAllergies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAllergies.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAllergies.ForeColor = System.Drawing.Color.Teal
        Me.cmbAllergies.FormattingEnabled = True
        Me.cmbAllergies.Location = New System.Drawing.Point(170, 289)
        Me.cmbAllergies.Name = "cmbAllergies"
        Me.cmbAllergies.Size = New System.Drawing.Size(156, 22)
        Me.cmbAllergies.TabIndex = 21
        '
        'dateDOB
        '
        Me.dateDOB.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CustomFormat = "dd/MM/yyyy"
        Me.dateDOB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateDOB.Location = New System.Drawing.Point(14, 137)
        Me.dateDOB.Name = "dateDOB"
        Me.dateDOB.Size = New System.Drawing.Size(126, 22)
        Me.dateDOB.TabIndex = 4
        '
        'cmdAllergiesLookup
        '
        Me.cmdAllergiesLookup.BackColor = System.Drawing.Color.Silver
        Me.cmdAllergiesLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAllergiesLookup.ForeColor = System.Drawing.Color.Teal
        Me.cmdAllergiesLookup.Location = New System.Drawing.Point(328, 290)
        Me.cmdAllergiesLookup.Name = "cmdAllergiesLookup"
        Me.cmdAllergiesLookup.Size = New System.Drawing.Size(23, 20)
        Me.cmdAllergiesLookup.TabIndex = 22
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAllergiesLookup, "Select Allergies")
        Me.cmdAllergiesLookup.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Teal
        Me.Label27.Location = New System.Drawing.Point(12, 121)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 16)
        Me.Label27.TabIndex = 167
        Me.Label27.Text = "DOB"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Teal
        Me.Label20.Location = New System.Drawing.Point(169, 313)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Special Diet"
        '
        'cmdMaritalStatus
        '
        Me.cmdMaritalStatus.BackColor = System.Drawing.Color.Silver
        Me.cmdMaritalStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMaritalStatus.ForeColor = System.Drawing.Color.Teal
        Me.cmdMaritalStatus.Location = New System.Drawing.Point(143, 100)
        Me.cmdMaritalStatus.Name = "cmdMaritalStatus"
        Me.cmdMaritalStatus.Size = New System.Drawing.Size(23, 20)
        Me.cmdMaritalStatus.TabIndex = 3
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdMaritalStatus, "Select Marital Staus")
        Me.cmdMaritalStatus.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(169, 159)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 16)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Health Status"
        '
        'cmbMaritalStatus
        '
        Me.cmbMaritalStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMaritalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMaritalStatus.FormattingEnabled = True
        Me.cmbMaritalStatus.Location = New System.Drawing.Point(14, 99)
        Me.cmbMaritalStatus.Name = "cmbMaritalStatus"
        Me.cmbMaritalStatus.Size = New System.Drawing.Size(127, 22)
        Me.cmbMaritalStatus.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Teal
        Me.Label18.Location = New System.Drawing.Point(240, 197)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 16)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Sickler"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Teal
        Me.Label26.Location = New System.Drawing.Point(12, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 16)
        Me.Label26.TabIndex = 164
        Me.Label26.Text = "Marital Status"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Teal
        Me.Label19.Location = New System.Drawing.Point(169, 197)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 16)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Blood Group"
        '
        'cmdQI
        '
        Me.cmdQI.BackColor = System.Drawing.Color.Silver
        Me.cmdQI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdQI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQI.ForeColor = System.Drawing.Color.Teal
        Me.cmdQI.Location = New System.Drawing.Point(328, 100)
        Me.cmdQI.Name = "cmdQI"
        Me.cmdQI.Size = New System.Drawing.Size(23, 20)
        Me.cmdQI.TabIndex = 13
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdQI, "Select Qualification Institution")
        Me.cmdQI.UseVisualStyleBackColor = False
        '
        'cmbSpecialDiet
        '
        Me.cmbSpecialDiet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpecialDiet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSpecialDiet.ForeColor = System.Drawing.Color.Teal
        Me.cmbSpecialDiet.FormattingEnabled = True
        Me.cmbSpecialDiet.Location = New System.Drawing.Point(170, 329)
        Me.cmbSpecialDiet.Name = "cmbSpecialDiet"
        Me.cmbSpecialDiet.Size = New System.Drawing.Size(156, 22)
        Me.cmbSpecialDiet.TabIndex = 23
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label22.ForeColor = System.Drawing.Color.Teal
        Me.Label22.Location = New System.Drawing.Point(169, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(138, 16)
        Me.Label22.TabIndex = 157
        Me.Label22.Text = "Qualification Institution"
        '
        'cmdLookupSpecialDiet
        '
        Me.cmdLookupSpecialDiet.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupSpecialDiet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupSpecialDiet.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupSpecialDiet.Location = New System.Drawing.Point(328, 330)
        Me.cmdLookupSpecialDiet.Name = "cmdLookupSpecialDiet"
        Me.cmdLookupSpecialDiet.Size = New System.Drawing.Size(23, 20)
        Me.cmdLookupSpecialDiet.TabIndex = 24
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupSpecialDiet, "Select Special Diet")
        Me.cmdLookupSpecialDiet.UseVisualStyleBackColor = False
        '
        'cmbQInstitution
        '
        Me.cmbQInstitution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbQInstitution.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbQInstitution.ForeColor = System.Drawing.Color.Teal
        Me.cmbQInstitution.FormattingEnabled = True
        Me.cmbQInstitution.Location = New System.Drawing.Point(170, 99)
        Me.cmbQInstitution.Name = "cmbQInstitution"
        Me.cmbQInstitution.Size = New System.Drawing.Size(156, 22)
        Me.cmbQInstitution.TabIndex = 12
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbQInstitution, "Institution from which qualification was obtained")
        '
        'cmbSickler
        '
        Me.cmbSickler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSickler.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSickler.ForeColor = System.Drawing.Color.Teal
        Me.cmbSickler.FormattingEnabled = True
        Me.cmbSickler.Items.AddRange(New Object() {"", "Yes", "No", "Unspecified"})
        Me.cmbSickler.Location = New System.Drawing.Point(243, 213)
        Me.cmbSickler.Name = "cmbSickler"
        Me.cmbSickler.Size = New System.Drawing.Size(83, 22)
        Me.cmbSickler.TabIndex = 20
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.Teal
        Me.Label21.Location = New System.Drawing.Point(169, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(111, 16)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "Level of Education"
        '
        'cmbHealthStatus
        '
        Me.cmbHealthStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHealthStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHealthStatus.ForeColor = System.Drawing.Color.Teal
        Me.cmbHealthStatus.FormattingEnabled = True
        Me.cmbHealthStatus.Location = New System.Drawing.Point(170, 175)
        Me.cmbHealthStatus.Name = "cmbHealthStatus"
        Me.cmbHealthStatus.Size = New System.Drawing.Size(156, 22)
        Me.cmbHealthStatus.TabIndex = 16
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbHealthStatus, "Any medical conditions of employee")
        '
        'cmdHealthStatus
        '
        Me.cmdHealthStatus.BackColor = System.Drawing.Color.Silver
        Me.cmdHealthStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHealthStatus.ForeColor = System.Drawing.Color.Teal
        Me.cmdHealthStatus.Location = New System.Drawing.Point(328, 176)
        Me.cmdHealthStatus.Name = "cmdHealthStatus"
        Me.cmdHealthStatus.Size = New System.Drawing.Size(23, 20)
        Me.cmdHealthStatus.TabIndex = 17
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdHealthStatus, "Select Health Status")
        Me.cmdHealthStatus.UseVisualStyleBackColor = False
        '
        'cmbEduLevel
        '
        Me.cmbEduLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEduLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEduLevel.ForeColor = System.Drawing.Color.Teal
        Me.cmbEduLevel.FormattingEnabled = True
        Me.cmbEduLevel.Items.AddRange(New Object() {"", "Bachelor Degree", "Masters Degree", "Doctorate Degree", "SHS", "JHS", "Diploma", "Advanced Diploma", "Certificate"})
        Me.cmbEduLevel.Location = New System.Drawing.Point(170, 61)
        Me.cmbEduLevel.Name = "cmbEduLevel"
        Me.cmbEduLevel.Size = New System.Drawing.Size(156, 22)
        Me.cmbEduLevel.TabIndex = 11
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbEduLevel, "Name of Fee")
        '
        'cmdBloodGroup
        '
        Me.cmdBloodGroup.BackColor = System.Drawing.Color.Silver
        Me.cmdBloodGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBloodGroup.ForeColor = System.Drawing.Color.Teal
        Me.cmdBloodGroup.Location = New System.Drawing.Point(217, 214)
        Me.cmdBloodGroup.Name = "cmdBloodGroup"
        Me.cmdBloodGroup.Size = New System.Drawing.Size(23, 20)
        Me.cmdBloodGroup.TabIndex = 19
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdBloodGroup, "Select Blood Group")
        Me.cmdBloodGroup.UseVisualStyleBackColor = False
        '
        'txtSsnitNo
        '
        Me.txtSsnitNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSsnitNo.ForeColor = System.Drawing.Color.Teal
        Me.txtSsnitNo.Location = New System.Drawing.Point(14, 23)
        Me.txtSsnitNo.Name = "txtSsnitNo"
        Me.txtSsnitNo.Size = New System.Drawing.Size(127, 22)
        Me.txtSsnitNo.TabIndex = 0
        Me.ToolTipFeeMgt.SetToolTip(Me.txtSsnitNo, "SSNIT Number")
        '
        'cmbBloodGroup
        '
        Me.cmbBloodGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBloodGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBloodGroup.ForeColor = System.Drawing.Color.Teal
        Me.cmbBloodGroup.FormattingEnabled = True
        Me.cmbBloodGroup.Location = New System.Drawing.Point(170, 213)
        Me.cmbBloodGroup.Name = "cmbBloodGroup"
        Me.cmbBloodGroup.Size = New System.Drawing.Size(45, 22)
        Me.cmbBloodGroup.TabIndex = 18
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Teal
        Me.Label13.Location = New System.Drawing.Point(12, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 16)
        Me.Label13.TabIndex = 142
        Me.Label13.Text = "SSNIT No."
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGender.ForeColor = System.Drawing.Color.Teal
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.ItemHeight = 14
        Me.cmbGender.Items.AddRange(New Object() {"", "Unpecified", "Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(14, 61)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(126, 22)
        Me.cmbGender.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.Teal
        Me.Label9.Location = New System.Drawing.Point(12, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 16)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "Gender"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SlateGray
        Me.Panel1.Controls.Add(Me.txtEmpName)
        Me.Panel1.Controls.Add(Me.cmdLogin)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtLogin)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.cmdEmpID)
        Me.Panel1.Controls.Add(Me.txtEmpID)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(8, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 60)
        Me.Panel1.TabIndex = 130
        '
        'txtEmpName
        '
        Me.txtEmpName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpName.ForeColor = System.Drawing.Color.Teal
        Me.txtEmpName.Location = New System.Drawing.Point(238, 24)
        Me.txtEmpName.Name = "txtEmpName"
        Me.txtEmpName.ReadOnly = True
        Me.txtEmpName.Size = New System.Drawing.Size(113, 21)
        Me.txtEmpName.TabIndex = 187
        Me.ToolTipFeeMgt.SetToolTip(Me.txtEmpName, "ID of fee you want to Add to the Class Term")
        '
        'cmdLogin
        '
        Me.cmdLogin.BackColor = System.Drawing.Color.Silver
        Me.cmdLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLogin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLogin.ForeColor = System.Drawing.Color.Teal
        Me.cmdLogin.Location = New System.Drawing.Point(211, 24)
        Me.cmdLogin.Name = "cmdLogin"
        Me.cmdLogin.Size = New System.Drawing.Size(26, 22)
        Me.cmdLogin.TabIndex = 2
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLogin, "Select employee login")
        Me.cmdLogin.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(120, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 16)
        Me.Label16.TabIndex = 186
        Me.Label16.Text = "Login ID"
        '
        'txtLogin
        '
        Me.txtLogin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogin.ForeColor = System.Drawing.Color.Teal
        Me.txtLogin.Location = New System.Drawing.Point(123, 24)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(87, 21)
        Me.txtLogin.TabIndex = 1
        Me.ToolTipFeeMgt.SetToolTip(Me.txtLogin, "ID of fee you want to Add to the Class Term")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(235, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 16)
        Me.Label11.TabIndex = 184
        Me.Label11.Text = "Name"
        '
        'cmdEmpID
        '
        Me.cmdEmpID.BackColor = System.Drawing.Color.Silver
        Me.cmdEmpID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEmpID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmpID.ForeColor = System.Drawing.Color.Teal
        Me.cmdEmpID.Location = New System.Drawing.Point(96, 24)
        Me.cmdEmpID.Name = "cmdEmpID"
        Me.cmdEmpID.Size = New System.Drawing.Size(26, 22)
        Me.cmdEmpID.TabIndex = 4
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdEmpID, "Select Employee ID by lookup form")
        Me.cmdEmpID.UseVisualStyleBackColor = False
        '
        'txtEmpID
        '
        Me.txtEmpID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpID.ForeColor = System.Drawing.Color.Teal
        Me.txtEmpID.Location = New System.Drawing.Point(8, 24)
        Me.txtEmpID.Name = "txtEmpID"
        Me.txtEmpID.Size = New System.Drawing.Size(87, 21)
        Me.txtEmpID.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(5, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 16)
        Me.Label7.TabIndex = 182
        Me.Label7.Text = "Employee ID"
        '
        'dgviewer
        '
        Me.dgviewer.AlternatingBackColor = System.Drawing.Color.LightGray
        Me.dgviewer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgviewer.BackColor = System.Drawing.Color.Gainsboro
        Me.dgviewer.BackgroundColor = System.Drawing.Color.LightGray
        Me.dgviewer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgviewer.CaptionBackColor = System.Drawing.Color.Teal
        Me.dgviewer.CaptionForeColor = System.Drawing.Color.MintCream
        Me.dgviewer.CaptionText = "Salary Structure"
        Me.dgviewer.DataMember = ""
        Me.dgviewer.FlatMode = True
        Me.dgviewer.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgviewer.ForeColor = System.Drawing.Color.Black
        Me.dgviewer.GridLineColor = System.Drawing.Color.DimGray
        Me.dgviewer.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgviewer.HeaderBackColor = System.Drawing.Color.DarkCyan
        Me.dgviewer.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dgviewer.HeaderForeColor = System.Drawing.Color.White
        Me.dgviewer.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.Location = New System.Drawing.Point(368, 95)
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgviewer.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgviewer.PreferredColumnWidth = 50
        Me.dgviewer.ReadOnly = True
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeaderWidth = 5
        Me.dgviewer.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgviewer.SelectionForeColor = System.Drawing.Color.White
        Me.dgviewer.Size = New System.Drawing.Size(426, 129)
        Me.dgviewer.TabIndex = 118
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.cmdPayRoll)
        Me.Panel3.Location = New System.Drawing.Point(368, 29)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(515, 60)
        Me.Panel3.TabIndex = 150
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DarkGray
        Me.Panel8.Controls.Add(Me.txtNetSalary)
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Controls.Add(Me.txtTotalAllowances)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.txtTotalDeductions)
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.txtBasicSalary)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(423, 54)
        Me.Panel8.TabIndex = 207
        '
        'txtNetSalary
        '
        Me.txtNetSalary.BackColor = System.Drawing.Color.Silver
        Me.txtNetSalary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNetSalary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetSalary.ForeColor = System.Drawing.Color.Green
        Me.txtNetSalary.Location = New System.Drawing.Point(314, 24)
        Me.txtNetSalary.Name = "txtNetSalary"
        Me.txtNetSalary.Size = New System.Drawing.Size(90, 21)
        Me.txtNetSalary.TabIndex = 148
        Me.txtNetSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(325, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 149
        Me.Label10.Text = "Net Salary"
        '
        'txtTotalAllowances
        '
        Me.txtTotalAllowances.BackColor = System.Drawing.Color.Silver
        Me.txtTotalAllowances.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalAllowances.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalAllowances.ForeColor = System.Drawing.Color.DarkGreen
        Me.txtTotalAllowances.Location = New System.Drawing.Point(216, 24)
        Me.txtTotalAllowances.Name = "txtTotalAllowances"
        Me.txtTotalAllowances.Size = New System.Drawing.Size(90, 21)
        Me.txtTotalAllowances.TabIndex = 146
        Me.txtTotalAllowances.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label15.Location = New System.Drawing.Point(224, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "Allowances"
        '
        'txtTotalDeductions
        '
        Me.txtTotalDeductions.BackColor = System.Drawing.Color.Silver
        Me.txtTotalDeductions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalDeductions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeductions.ForeColor = System.Drawing.Color.DarkRed
        Me.txtTotalDeductions.Location = New System.Drawing.Point(118, 24)
        Me.txtTotalDeductions.Name = "txtTotalDeductions"
        Me.txtTotalDeductions.Size = New System.Drawing.Size(90, 21)
        Me.txtTotalDeductions.TabIndex = 144
        Me.txtTotalDeductions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkRed
        Me.Label14.Location = New System.Drawing.Point(126, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 145
        Me.Label14.Text = "Deductions"
        '
        'txtBasicSalary
        '
        Me.txtBasicSalary.BackColor = System.Drawing.Color.Silver
        Me.txtBasicSalary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBasicSalary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasicSalary.ForeColor = System.Drawing.Color.Teal
        Me.txtBasicSalary.Location = New System.Drawing.Point(20, 24)
        Me.txtBasicSalary.Name = "txtBasicSalary"
        Me.txtBasicSalary.Size = New System.Drawing.Size(90, 21)
        Me.txtBasicSalary.TabIndex = 2
        Me.txtBasicSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Teal
        Me.Label8.Location = New System.Drawing.Point(26, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Basic Salary"
        '
        'cmdPayRoll
        '
        Me.cmdPayRoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPayRoll.BackColor = System.Drawing.Color.White
        Me.cmdPayRoll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPayRoll.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdPayRoll.ForeColor = System.Drawing.Color.Teal
        Me.cmdPayRoll.Image = CType(resources.GetObject("cmdPayRoll.Image"), System.Drawing.Image)
        Me.cmdPayRoll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPayRoll.Location = New System.Drawing.Point(430, 3)
        Me.cmdPayRoll.Name = "cmdPayRoll"
        Me.cmdPayRoll.Size = New System.Drawing.Size(82, 54)
        Me.cmdPayRoll.TabIndex = 206
        Me.cmdPayRoll.Text = "Pay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Roll"
        Me.cmdPayRoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdPayRoll, "Go to Payroll")
        Me.cmdPayRoll.UseVisualStyleBackColor = False
        '
        'panel_DuplicateTerm
        '
        Me.panel_DuplicateTerm.BackColor = System.Drawing.Color.SlateGray
        Me.panel_DuplicateTerm.Controls.Add(Me.txtNewEmpID)
        Me.panel_DuplicateTerm.Controls.Add(Me.cmdAddCurrentFeeStructure)
        Me.panel_DuplicateTerm.Controls.Add(Me.cmdDup)
        Me.panel_DuplicateTerm.Controls.Add(Me.Label12)
        Me.panel_DuplicateTerm.Location = New System.Drawing.Point(161, 483)
        Me.panel_DuplicateTerm.Name = "panel_DuplicateTerm"
        Me.panel_DuplicateTerm.Size = New System.Drawing.Size(356, 31)
        Me.panel_DuplicateTerm.TabIndex = 142
        Me.panel_DuplicateTerm.Visible = False
        '
        'txtNewEmpID
        '
        Me.txtNewEmpID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewEmpID.Location = New System.Drawing.Point(75, 6)
        Me.txtNewEmpID.Name = "txtNewEmpID"
        Me.txtNewEmpID.ReadOnly = True
        Me.txtNewEmpID.Size = New System.Drawing.Size(95, 21)
        Me.txtNewEmpID.TabIndex = 125
        Me.ToolTipFeeMgt.SetToolTip(Me.txtNewEmpID, "Mobile or Landline up to 3 numbers")
        '
        'cmdAddCurrentFeeStructure
        '
        Me.cmdAddCurrentFeeStructure.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAddCurrentFeeStructure.BackColor = System.Drawing.Color.Silver
        Me.cmdAddCurrentFeeStructure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAddCurrentFeeStructure.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdAddCurrentFeeStructure.ForeColor = System.Drawing.Color.Maroon
        Me.cmdAddCurrentFeeStructure.Location = New System.Drawing.Point(202, 3)
        Me.cmdAddCurrentFeeStructure.Name = "cmdAddCurrentFeeStructure"
        Me.cmdAddCurrentFeeStructure.Size = New System.Drawing.Size(151, 26)
        Me.cmdAddCurrentFeeStructure.TabIndex = 2
        Me.cmdAddCurrentFeeStructure.Text = "A&ssign Salary Structure"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAddCurrentFeeStructure, "Click to assign current salary structure to the selected employee")
        Me.cmdAddCurrentFeeStructure.UseVisualStyleBackColor = False
        '
        'cmdDup
        '
        Me.cmdDup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDup.BackColor = System.Drawing.Color.Silver
        Me.cmdDup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDup.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDup.ForeColor = System.Drawing.Color.Teal
        Me.cmdDup.Location = New System.Drawing.Point(171, 5)
        Me.cmdDup.Name = "cmdDup"
        Me.cmdDup.Size = New System.Drawing.Size(24, 22)
        Me.cmdDup.TabIndex = 1
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdDup, "Select Employee")
        Me.cmdDup.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(1, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 16)
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "To Employee"
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.Silver
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdNext.ForeColor = System.Drawing.Color.Maroon
        Me.cmdNext.Location = New System.Drawing.Point(580, 485)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(61, 26)
        Me.cmdNext.TabIndex = 1
        Me.cmdNext.Text = "&Next |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.Color.Silver
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdBack.ForeColor = System.Drawing.Color.Maroon
        Me.cmdBack.Location = New System.Drawing.Point(519, 485)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(61, 26)
        Me.cmdBack.TabIndex = 0
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'cmdUsers
        '
        Me.cmdUsers.BackColor = System.Drawing.Color.Silver
        Me.cmdUsers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUsers.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdUsers.ForeColor = System.Drawing.Color.Maroon
        Me.cmdUsers.Location = New System.Drawing.Point(717, 485)
        Me.cmdUsers.Name = "cmdUsers"
        Me.cmdUsers.Size = New System.Drawing.Size(61, 26)
        Me.cmdUsers.TabIndex = 4
        Me.cmdUsers.Text = "go &User"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdUsers, "Link to User")
        Me.cmdUsers.UseVisualStyleBackColor = False
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.Color.DarkGray
        Me.cmdUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUpdate.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.Maroon
        Me.cmdUpdate.Location = New System.Drawing.Point(778, 485)
        Me.cmdUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(61, 26)
        Me.cmdUpdate.TabIndex = 2
        Me.cmdUpdate.Text = "&Update Amount"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdUpdate, "Save Employee Details")
        Me.cmdUpdate.UseVisualStyleBackColor = False
        '
        'cmdManageSalaryStructure
        '
        Me.cmdManageSalaryStructure.BackColor = System.Drawing.Color.Silver
        Me.cmdManageSalaryStructure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdManageSalaryStructure.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdManageSalaryStructure.ForeColor = System.Drawing.Color.Maroon
        Me.cmdManageSalaryStructure.Location = New System.Drawing.Point(641, 485)
        Me.cmdManageSalaryStructure.Name = "cmdManageSalaryStructure"
        Me.cmdManageSalaryStructure.Size = New System.Drawing.Size(76, 26)
        Me.cmdManageSalaryStructure.TabIndex = 143
        Me.cmdManageSalaryStructure.Text = "go &Salaries"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdManageSalaryStructure, "Link to User")
        Me.cmdManageSalaryStructure.UseVisualStyleBackColor = False
        '
        'chkDuplicate
        '
        Me.chkDuplicate.AutoSize = True
        Me.chkDuplicate.ForeColor = System.Drawing.SystemColors.Menu
        Me.chkDuplicate.Location = New System.Drawing.Point(3, 488)
        Me.chkDuplicate.Name = "chkDuplicate"
        Me.chkDuplicate.Size = New System.Drawing.Size(162, 20)
        Me.chkDuplicate.TabIndex = 5
        Me.chkDuplicate.Text = "&Import Salary Structure"
        Me.chkDuplicate.UseVisualStyleBackColor = True
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
        '
        'frmEmployee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(896, 519)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdManageSalaryStructure)
        Me.Controls.Add(Me.cmdUsers)
        Me.Controls.Add(Me.chkDuplicate)
        Me.Controls.Add(Me.panel_DuplicateTerm)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmployee"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.panel_DuplicateTerm.ResumeLayout(False)
        Me.panel_DuplicateTerm.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
