Partial Class frmTransaction
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransaction))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.chkEditable = New System.Windows.Forms.CheckBox
        Me.cmdManageAccount = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblWeight = New System.Windows.Forms.Label
        Me.lblBaseAccountID = New System.Windows.Forms.Label
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.cmbAccountWeight = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtShortName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAccountID = New System.Windows.Forms.TextBox
        Me.cmbBaseAccount = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.panel_Transact = New System.Windows.Forms.Panel
        Me.lblNewAll = New System.Windows.Forms.Label
        Me.cmdSchoolFees = New System.Windows.Forms.Button
        Me.cmdLp = New System.Windows.Forms.Button
        Me.panel_transaction = New System.Windows.Forms.Panel
        Me.cmdVerify = New System.Windows.Forms.Button
        Me.lblTransactionType = New System.Windows.Forms.Label
        Me.chkInvolvesStudents = New System.Windows.Forms.CheckBox
        Me.cmdTxnNo = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.dateCreated = New System.Windows.Forms.DateTimePicker
        Me.Label11 = New System.Windows.Forms.Label
        Me.timeCreated = New System.Windows.Forms.DateTimePicker
        Me.txtTxnNo = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.txtPaidBy = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTDesc = New System.Windows.Forms.TextBox
        Me.lblAmtReceivingPaying = New System.Windows.Forms.Label
        Me.txtTAmount = New System.Windows.Forms.TextBox
        Me.lblStudentNom = New System.Windows.Forms.Label
        Me.panel_student = New System.Windows.Forms.Panel
        Me.lblSuburbAmt = New System.Windows.Forms.Label
        Me.chkFeeding = New System.Windows.Forms.CheckBox
        Me.chkBus = New System.Windows.Forms.CheckBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtCurFeesDue = New System.Windows.Forms.TextBox
        Me.lblFees = New System.Windows.Forms.Label
        Me.txtTotalFees = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtTotalDue = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCurFeesPaid = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtNetFeesPaid = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cmdLpTC = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.txten_studNo = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txten_termcode = New System.Windows.Forms.TextBox
        Me.cmdSelectStudent = New System.Windows.Forms.Button
        Me.dgviewer = New System.Windows.Forms.DataGrid
        Me.chkStudent = New System.Windows.Forms.CheckBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblNoStatus = New System.Windows.Forms.Label
        Me.picStudent = New System.Windows.Forms.PictureBox
        Me.picRecordTransactions = New System.Windows.Forms.PictureBox
        Me.rdPaying = New System.Windows.Forms.RadioButton
        Me.rdReceiving = New System.Windows.Forms.RadioButton
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdCreate = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.ToolTipTra = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblExempted = New System.Windows.Forms.Label
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panel_Transact.SuspendLayout()
        Me.panel_transaction.SuspendLayout()
        Me.panel_student.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRecordTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.Silver
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(818, 471)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(69, 27)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(6, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Record Transaction"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Silver
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(682, 471)
        Me.cmdSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(69, 27)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "&Save PV"
        Me.cmdSave.UseVisualStyleBackColor = False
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
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(7, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(880, 458)
        Me.Panel4.TabIndex = 102
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Tan
        Me.Panel2.Controls.Add(Me.chkEditable)
        Me.Panel2.Controls.Add(Me.cmdManageAccount)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lblWeight)
        Me.Panel2.Controls.Add(Me.lblBaseAccountID)
        Me.Panel2.Controls.Add(Me.txtAccountName)
        Me.Panel2.Controls.Add(Me.cmbAccountWeight)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtShortName)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtAccountID)
        Me.Panel2.Controls.Add(Me.cmbBaseAccount)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.txtDescription)
        Me.Panel2.Location = New System.Drawing.Point(698, 30)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(172, 420)
        Me.Panel2.TabIndex = 120
        '
        'chkEditable
        '
        Me.chkEditable.AutoSize = True
        Me.chkEditable.Checked = True
        Me.chkEditable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEditable.Enabled = False
        Me.chkEditable.Location = New System.Drawing.Point(7, 367)
        Me.chkEditable.Name = "chkEditable"
        Me.chkEditable.Size = New System.Drawing.Size(127, 20)
        Me.chkEditable.TabIndex = 121
        Me.chkEditable.Text = "Account Editable?"
        Me.chkEditable.UseVisualStyleBackColor = True
        '
        'cmdManageAccount
        '
        Me.cmdManageAccount.BackColor = System.Drawing.Color.Transparent
        Me.cmdManageAccount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdManageAccount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdManageAccount.ForeColor = System.Drawing.Color.Maroon
        Me.cmdManageAccount.Location = New System.Drawing.Point(8, 390)
        Me.cmdManageAccount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdManageAccount.Name = "cmdManageAccount"
        Me.cmdManageAccount.Size = New System.Drawing.Size(158, 24)
        Me.cmdManageAccount.TabIndex = 116
        Me.cmdManageAccount.Text = "&Manage Accounts"
        Me.ToolTipTra.SetToolTip(Me.cmdManageAccount, "Create, save, view or delete accounts")
        Me.cmdManageAccount.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Firebrick
        Me.Label6.Location = New System.Drawing.Point(90, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "Account Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Firebrick
        Me.Label5.Location = New System.Drawing.Point(50, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 16)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "Code"
        '
        'lblWeight
        '
        Me.lblWeight.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeight.ForeColor = System.Drawing.Color.Firebrick
        Me.lblWeight.Location = New System.Drawing.Point(5, 233)
        Me.lblWeight.Name = "lblWeight"
        Me.lblWeight.Size = New System.Drawing.Size(161, 48)
        Me.lblWeight.TabIndex = 113
        Me.lblWeight.Text = "Description"
        '
        'lblBaseAccountID
        '
        Me.lblBaseAccountID.AutoSize = True
        Me.lblBaseAccountID.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseAccountID.ForeColor = System.Drawing.Color.Firebrick
        Me.lblBaseAccountID.Location = New System.Drawing.Point(111, 161)
        Me.lblBaseAccountID.Name = "lblBaseAccountID"
        Me.lblBaseAccountID.Size = New System.Drawing.Size(71, 18)
        Me.lblBaseAccountID.TabIndex = 112
        Me.lblBaseAccountID.Text = "Description"
        '
        'txtAccountName
        '
        Me.txtAccountName.Enabled = False
        Me.txtAccountName.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtAccountName.Location = New System.Drawing.Point(6, 64)
        Me.txtAccountName.MaxLength = 50
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.ReadOnly = True
        Me.txtAccountName.Size = New System.Drawing.Size(160, 23)
        Me.txtAccountName.TabIndex = 1
        '
        'cmbAccountWeight
        '
        Me.cmbAccountWeight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccountWeight.Enabled = False
        Me.cmbAccountWeight.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbAccountWeight.FormattingEnabled = True
        Me.cmbAccountWeight.Items.AddRange(New Object() {"", "10", "20"})
        Me.cmbAccountWeight.Location = New System.Drawing.Point(6, 206)
        Me.cmbAccountWeight.Name = "cmbAccountWeight"
        Me.cmbAccountWeight.Size = New System.Drawing.Size(57, 26)
        Me.cmbAccountWeight.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Location = New System.Drawing.Point(4, 185)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 18)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "Weight Side"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Location = New System.Drawing.Point(4, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 18)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "Short Name"
        '
        'txtShortName
        '
        Me.txtShortName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtShortName.Enabled = False
        Me.txtShortName.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtShortName.Location = New System.Drawing.Point(6, 112)
        Me.txtShortName.MaxLength = 10
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.ReadOnly = True
        Me.txtShortName.Size = New System.Drawing.Size(109, 23)
        Me.txtShortName.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 18)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Selected Account Details"
        '
        'txtAccountID
        '
        Me.txtAccountID.Enabled = False
        Me.txtAccountID.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtAccountID.Location = New System.Drawing.Point(6, 25)
        Me.txtAccountID.MaxLength = 10
        Me.txtAccountID.Name = "txtAccountID"
        Me.txtAccountID.ReadOnly = True
        Me.txtAccountID.Size = New System.Drawing.Size(75, 23)
        Me.txtAccountID.TabIndex = 0
        '
        'cmbBaseAccount
        '
        Me.cmbBaseAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaseAccount.Enabled = False
        Me.cmbBaseAccount.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbBaseAccount.FormattingEnabled = True
        Me.cmbBaseAccount.Items.AddRange(New Object() {"", "Asset", "Liability", "Equity"})
        Me.cmbBaseAccount.Location = New System.Drawing.Point(6, 157)
        Me.cmbBaseAccount.Name = "cmbBaseAccount"
        Me.cmbBaseAccount.Size = New System.Drawing.Size(109, 26)
        Me.cmbBaseAccount.TabIndex = 4
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label34.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label34.Location = New System.Drawing.Point(4, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 18)
        Me.Label34.TabIndex = 68
        Me.Label34.Text = "Base Account"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label33.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label33.Location = New System.Drawing.Point(4, 281)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 18)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Menu
        Me.txtDescription.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(6, 301)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(160, 60)
        Me.txtDescription.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.panel_Transact)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(9, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(684, 420)
        Me.Panel1.TabIndex = 119
        '
        'panel_Transact
        '
        Me.panel_Transact.BackColor = System.Drawing.Color.SlateGray
        Me.panel_Transact.Controls.Add(Me.lblExempted)
        Me.panel_Transact.Controls.Add(Me.lblNewAll)
        Me.panel_Transact.Controls.Add(Me.cmdSchoolFees)
        Me.panel_Transact.Controls.Add(Me.cmdLp)
        Me.panel_Transact.Controls.Add(Me.panel_transaction)
        Me.panel_Transact.Controls.Add(Me.lblStudentNom)
        Me.panel_Transact.Controls.Add(Me.panel_student)
        Me.panel_Transact.Controls.Add(Me.chkStudent)
        Me.panel_Transact.Location = New System.Drawing.Point(5, 63)
        Me.panel_Transact.Name = "panel_Transact"
        Me.panel_Transact.Size = New System.Drawing.Size(674, 352)
        Me.panel_Transact.TabIndex = 105
        Me.panel_Transact.Visible = False
        '
        'lblNewAll
        '
        Me.lblNewAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNewAll.AutoSize = True
        Me.lblNewAll.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.lblNewAll.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.lblNewAll.Location = New System.Drawing.Point(377, 4)
        Me.lblNewAll.Name = "lblNewAll"
        Me.lblNewAll.Size = New System.Drawing.Size(23, 18)
        Me.lblNewAll.TabIndex = 138
        Me.lblNewAll.Text = "..."
        Me.ToolTipTra.SetToolTip(Me.lblNewAll, "Click for more information")
        '
        'cmdSchoolFees
        '
        Me.cmdSchoolFees.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSchoolFees.BackColor = System.Drawing.Color.Transparent
        Me.cmdSchoolFees.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSchoolFees.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSchoolFees.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSchoolFees.Location = New System.Drawing.Point(487, 3)
        Me.cmdSchoolFees.Name = "cmdSchoolFees"
        Me.cmdSchoolFees.Size = New System.Drawing.Size(91, 24)
        Me.cmdSchoolFees.TabIndex = 137
        Me.cmdSchoolFees.Text = "School &Fees"
        Me.ToolTipTra.SetToolTip(Me.cmdSchoolFees, "Select Account to work with")
        Me.cmdSchoolFees.UseVisualStyleBackColor = False
        '
        'cmdLp
        '
        Me.cmdLp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLp.BackColor = System.Drawing.Color.Transparent
        Me.cmdLp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdLp.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLp.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLp.Location = New System.Drawing.Point(579, 3)
        Me.cmdLp.Name = "cmdLp"
        Me.cmdLp.Size = New System.Drawing.Size(91, 24)
        Me.cmdLp.TabIndex = 2
        Me.cmdLp.Text = "Select &Account"
        Me.ToolTipTra.SetToolTip(Me.cmdLp, "Select Account to work with")
        Me.cmdLp.UseVisualStyleBackColor = False
        '
        'panel_transaction
        '
        Me.panel_transaction.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.panel_transaction.BackColor = System.Drawing.Color.Silver
        Me.panel_transaction.Controls.Add(Me.cmdVerify)
        Me.panel_transaction.Controls.Add(Me.lblTransactionType)
        Me.panel_transaction.Controls.Add(Me.chkInvolvesStudents)
        Me.panel_transaction.Controls.Add(Me.cmdTxnNo)
        Me.panel_transaction.Controls.Add(Me.Label71)
        Me.panel_transaction.Controls.Add(Me.dateCreated)
        Me.panel_transaction.Controls.Add(Me.Label11)
        Me.panel_transaction.Controls.Add(Me.timeCreated)
        Me.panel_transaction.Controls.Add(Me.txtTxnNo)
        Me.panel_transaction.Controls.Add(Me.Label70)
        Me.panel_transaction.Controls.Add(Me.Label10)
        Me.panel_transaction.Controls.Add(Me.txtUserID)
        Me.panel_transaction.Controls.Add(Me.txtPaidBy)
        Me.panel_transaction.Controls.Add(Me.Label7)
        Me.panel_transaction.Controls.Add(Me.txtTDesc)
        Me.panel_transaction.Controls.Add(Me.lblAmtReceivingPaying)
        Me.panel_transaction.Controls.Add(Me.txtTAmount)
        Me.panel_transaction.Location = New System.Drawing.Point(375, 29)
        Me.panel_transaction.Name = "panel_transaction"
        Me.panel_transaction.Size = New System.Drawing.Size(294, 318)
        Me.panel_transaction.TabIndex = 136
        '
        'cmdVerify
        '
        Me.cmdVerify.BackColor = System.Drawing.Color.Snow
        Me.cmdVerify.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdVerify.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdVerify.ForeColor = System.Drawing.Color.Teal
        Me.cmdVerify.Location = New System.Drawing.Point(174, 89)
        Me.cmdVerify.Name = "cmdVerify"
        Me.cmdVerify.Size = New System.Drawing.Size(27, 25)
        Me.cmdVerify.TabIndex = 141
        Me.cmdVerify.Text = "&V"
        Me.ToolTipTra.SetToolTip(Me.cmdVerify, "Verify the total amount for PV")
        Me.cmdVerify.UseVisualStyleBackColor = False
        '
        'lblTransactionType
        '
        Me.lblTransactionType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTransactionType.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactionType.ForeColor = System.Drawing.Color.Teal
        Me.lblTransactionType.Location = New System.Drawing.Point(107, 42)
        Me.lblTransactionType.Name = "lblTransactionType"
        Me.lblTransactionType.Size = New System.Drawing.Size(142, 18)
        Me.lblTransactionType.TabIndex = 140
        Me.lblTransactionType.Text = "Type of Transaction"
        Me.lblTransactionType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkInvolvesStudents
        '
        Me.chkInvolvesStudents.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInvolvesStudents.AutoSize = True
        Me.chkInvolvesStudents.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkInvolvesStudents.Enabled = False
        Me.chkInvolvesStudents.Location = New System.Drawing.Point(154, 291)
        Me.chkInvolvesStudents.Name = "chkInvolvesStudents"
        Me.chkInvolvesStudents.Size = New System.Drawing.Size(127, 20)
        Me.chkInvolvesStudents.TabIndex = 139
        Me.chkInvolvesStudents.Text = "Involves Students"
        Me.chkInvolvesStudents.UseVisualStyleBackColor = True
        '
        'cmdTxnNo
        '
        Me.cmdTxnNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTxnNo.BackColor = System.Drawing.Color.Transparent
        Me.cmdTxnNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdTxnNo.Location = New System.Drawing.Point(247, 13)
        Me.cmdTxnNo.Name = "cmdTxnNo"
        Me.cmdTxnNo.Size = New System.Drawing.Size(32, 27)
        Me.cmdTxnNo.TabIndex = 138
        Me.cmdTxnNo.Text = "&Go"
        Me.ToolTipTra.SetToolTip(Me.cmdTxnNo, "Click here to look for past transactions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NB: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. If you have the Txn #" & _
                " put it in the textbox to search" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Clear the textbox before click" & _
                "ing on the command to search by Look Up")
        Me.cmdTxnNo.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label71.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label71.Location = New System.Drawing.Point(24, 263)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(54, 18)
        Me.Label71.TabIndex = 111
        Me.Label71.Text = "Created"
        '
        'dateCreated
        '
        Me.dateCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dateCreated.CustomFormat = "dd/MM/yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(80, 261)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(95, 23)
        Me.dateCreated.TabIndex = 108
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(64, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 18)
        Me.Label11.TabIndex = 137
        Me.Label11.Text = "Txn #"
        '
        'timeCreated
        '
        Me.timeCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.timeCreated.CustomFormat = "H:mm:ss"
        Me.timeCreated.Enabled = False
        Me.timeCreated.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.timeCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.timeCreated.Location = New System.Drawing.Point(175, 261)
        Me.timeCreated.Name = "timeCreated"
        Me.timeCreated.Size = New System.Drawing.Size(77, 23)
        Me.timeCreated.TabIndex = 109
        '
        'txtTxnNo
        '
        Me.txtTxnNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTxnNo.BackColor = System.Drawing.Color.LightGray
        Me.txtTxnNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTxnNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTxnNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTxnNo.ForeColor = System.Drawing.Color.Maroon
        Me.txtTxnNo.Location = New System.Drawing.Point(107, 15)
        Me.txtTxnNo.MaxLength = 20
        Me.txtTxnNo.Name = "txtTxnNo"
        Me.txtTxnNo.Size = New System.Drawing.Size(139, 23)
        Me.txtTxnNo.TabIndex = 136
        Me.txtTxnNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label70.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label70.Location = New System.Drawing.Point(28, 237)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(50, 18)
        Me.Label70.TabIndex = 110
        Me.Label70.Text = "User ID"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Location = New System.Drawing.Point(29, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 135
        Me.Label10.Text = "Paid By"
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtUserID.ForeColor = System.Drawing.Color.Teal
        Me.txtUserID.Location = New System.Drawing.Point(80, 235)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(95, 23)
        Me.txtUserID.TabIndex = 107
        '
        'txtPaidBy
        '
        Me.txtPaidBy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPaidBy.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPaidBy.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtPaidBy.ForeColor = System.Drawing.Color.Teal
        Me.txtPaidBy.Location = New System.Drawing.Point(80, 118)
        Me.txtPaidBy.MaxLength = 100
        Me.txtPaidBy.Name = "txtPaidBy"
        Me.txtPaidBy.Size = New System.Drawing.Size(166, 23)
        Me.txtPaidBy.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label7.Location = New System.Drawing.Point(4, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 18)
        Me.Label7.TabIndex = 108
        Me.Label7.Text = "Description"
        '
        'txtTDesc
        '
        Me.txtTDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTDesc.BackColor = System.Drawing.SystemColors.Menu
        Me.txtTDesc.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTDesc.ForeColor = System.Drawing.Color.Teal
        Me.txtTDesc.Location = New System.Drawing.Point(80, 146)
        Me.txtTDesc.MaxLength = 255
        Me.txtTDesc.Multiline = True
        Me.txtTDesc.Name = "txtTDesc"
        Me.txtTDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTDesc.Size = New System.Drawing.Size(166, 55)
        Me.txtTDesc.TabIndex = 2
        '
        'lblAmtReceivingPaying
        '
        Me.lblAmtReceivingPaying.AutoSize = True
        Me.lblAmtReceivingPaying.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.lblAmtReceivingPaying.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblAmtReceivingPaying.Location = New System.Drawing.Point(77, 69)
        Me.lblAmtReceivingPaying.Name = "lblAmtReceivingPaying"
        Me.lblAmtReceivingPaying.Size = New System.Drawing.Size(53, 18)
        Me.lblAmtReceivingPaying.TabIndex = 106
        Me.lblAmtReceivingPaying.Text = "Amount"
        '
        'txtTAmount
        '
        Me.txtTAmount.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTAmount.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtTAmount.ForeColor = System.Drawing.Color.Teal
        Me.txtTAmount.Location = New System.Drawing.Point(80, 90)
        Me.txtTAmount.MaxLength = 10
        Me.txtTAmount.Name = "txtTAmount"
        Me.txtTAmount.Size = New System.Drawing.Size(95, 23)
        Me.txtTAmount.TabIndex = 0
        Me.ToolTipTra.SetToolTip(Me.txtTAmount, "Double-click to verify the total amount for PV")
        '
        'lblStudentNom
        '
        Me.lblStudentNom.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.lblStudentNom.ForeColor = System.Drawing.Color.Wheat
        Me.lblStudentNom.Location = New System.Drawing.Point(133, 4)
        Me.lblStudentNom.Name = "lblStudentNom"
        Me.lblStudentNom.Size = New System.Drawing.Size(240, 18)
        Me.lblStudentNom.TabIndex = 133
        Me.lblStudentNom.Text = "..."
        Me.lblStudentNom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipTra.SetToolTip(Me.lblStudentNom, "Click here for Student's more information")
        '
        'panel_student
        '
        Me.panel_student.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.panel_student.BackColor = System.Drawing.Color.DarkGray
        Me.panel_student.Controls.Add(Me.lblSuburbAmt)
        Me.panel_student.Controls.Add(Me.chkFeeding)
        Me.panel_student.Controls.Add(Me.chkBus)
        Me.panel_student.Controls.Add(Me.Panel6)
        Me.panel_student.Controls.Add(Me.Panel5)
        Me.panel_student.Controls.Add(Me.dgviewer)
        Me.panel_student.Location = New System.Drawing.Point(5, 29)
        Me.panel_student.Name = "panel_student"
        Me.panel_student.Size = New System.Drawing.Size(368, 318)
        Me.panel_student.TabIndex = 132
        Me.panel_student.Visible = False
        '
        'lblSuburbAmt
        '
        Me.lblSuburbAmt.BackColor = System.Drawing.Color.Teal
        Me.lblSuburbAmt.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuburbAmt.ForeColor = System.Drawing.Color.Wheat
        Me.lblSuburbAmt.Location = New System.Drawing.Point(105, 116)
        Me.lblSuburbAmt.Name = "lblSuburbAmt"
        Me.lblSuburbAmt.Size = New System.Drawing.Size(108, 15)
        Me.lblSuburbAmt.TabIndex = 140
        Me.lblSuburbAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipTra.SetToolTip(Me.lblSuburbAmt, "Click here for Student's more information")
        '
        'chkFeeding
        '
        Me.chkFeeding.AutoSize = True
        Me.chkFeeding.BackColor = System.Drawing.Color.Teal
        Me.chkFeeding.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFeeding.Enabled = False
        Me.chkFeeding.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFeeding.ForeColor = System.Drawing.Color.Gainsboro
        Me.chkFeeding.Location = New System.Drawing.Point(220, 116)
        Me.chkFeeding.Name = "chkFeeding"
        Me.chkFeeding.Size = New System.Drawing.Size(64, 17)
        Me.chkFeeding.TabIndex = 139
        Me.chkFeeding.Text = "Feeding"
        Me.chkFeeding.UseVisualStyleBackColor = False
        '
        'chkBus
        '
        Me.chkBus.AutoSize = True
        Me.chkBus.BackColor = System.Drawing.Color.Teal
        Me.chkBus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBus.Enabled = False
        Me.chkBus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBus.ForeColor = System.Drawing.Color.Gainsboro
        Me.chkBus.Location = New System.Drawing.Point(284, 116)
        Me.chkBus.Name = "chkBus"
        Me.chkBus.Size = New System.Drawing.Size(77, 17)
        Me.chkBus.TabIndex = 138
        Me.chkBus.Text = "School Bus"
        Me.chkBus.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Tan
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.txtCurFeesDue)
        Me.Panel6.Controls.Add(Me.lblFees)
        Me.Panel6.Controls.Add(Me.txtTotalFees)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.txtTotalDue)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.txtCurFeesPaid)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.txtNetFeesPaid)
        Me.Panel6.Location = New System.Drawing.Point(6, 61)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(357, 47)
        Me.Panel6.TabIndex = 137
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(275, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 18)
        Me.Label13.TabIndex = 138
        Me.Label13.Text = "Current Due"
        '
        'txtCurFeesDue
        '
        Me.txtCurFeesDue.BackColor = System.Drawing.Color.Maroon
        Me.txtCurFeesDue.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtCurFeesDue.ForeColor = System.Drawing.Color.White
        Me.txtCurFeesDue.Location = New System.Drawing.Point(277, 18)
        Me.txtCurFeesDue.Name = "txtCurFeesDue"
        Me.txtCurFeesDue.ReadOnly = True
        Me.txtCurFeesDue.Size = New System.Drawing.Size(75, 23)
        Me.txtCurFeesDue.TabIndex = 137
        Me.ToolTipTra.SetToolTip(Me.txtCurFeesDue, "Selected Fee Current Due" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NB: If the backgroud changes to colour green be notified that there is" & _
                " an over payment of that amount")
        '
        'lblFees
        '
        Me.lblFees.AutoSize = True
        Me.lblFees.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.lblFees.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFees.Location = New System.Drawing.Point(4, 1)
        Me.lblFees.Name = "lblFees"
        Me.lblFees.Size = New System.Drawing.Size(67, 18)
        Me.lblFees.TabIndex = 136
        Me.lblFees.Text = "Total Fees"
        '
        'txtTotalFees
        '
        Me.txtTotalFees.BackColor = System.Drawing.Color.Blue
        Me.txtTotalFees.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtTotalFees.ForeColor = System.Drawing.Color.White
        Me.txtTotalFees.Location = New System.Drawing.Point(6, 18)
        Me.txtTotalFees.Name = "txtTotalFees"
        Me.txtTotalFees.ReadOnly = True
        Me.txtTotalFees.Size = New System.Drawing.Size(67, 23)
        Me.txtTotalFees.TabIndex = 135
        Me.ToolTipTra.SetToolTip(Me.txtTotalFees, "Total School Fees excluding Bus Fare and Feeding")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(129, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 18)
        Me.Label12.TabIndex = 134
        Me.Label12.Text = "Total Due"
        '
        'txtTotalDue
        '
        Me.txtTotalDue.BackColor = System.Drawing.Color.Maroon
        Me.txtTotalDue.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtTotalDue.ForeColor = System.Drawing.Color.White
        Me.txtTotalDue.Location = New System.Drawing.Point(131, 18)
        Me.txtTotalDue.Name = "txtTotalDue"
        Me.txtTotalDue.ReadOnly = True
        Me.txtTotalDue.Size = New System.Drawing.Size(59, 23)
        Me.txtTotalDue.TabIndex = 133
        Me.ToolTipTra.SetToolTip(Me.txtTotalDue, "Total Fees Due Student")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label9.Location = New System.Drawing.Point(196, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 18)
        Me.Label9.TabIndex = 131
        Me.Label9.Text = "Current Paid"
        '
        'txtCurFeesPaid
        '
        Me.txtCurFeesPaid.BackColor = System.Drawing.Color.DarkGreen
        Me.txtCurFeesPaid.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtCurFeesPaid.ForeColor = System.Drawing.Color.White
        Me.txtCurFeesPaid.Location = New System.Drawing.Point(198, 18)
        Me.txtCurFeesPaid.Name = "txtCurFeesPaid"
        Me.txtCurFeesPaid.ReadOnly = True
        Me.txtCurFeesPaid.Size = New System.Drawing.Size(75, 23)
        Me.txtCurFeesPaid.TabIndex = 130
        Me.ToolTipTra.SetToolTip(Me.txtCurFeesPaid, "Selected Fee Current Paid")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label8.Location = New System.Drawing.Point(72, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 18)
        Me.Label8.TabIndex = 129
        Me.Label8.Text = "Net Paid"
        '
        'txtNetFeesPaid
        '
        Me.txtNetFeesPaid.BackColor = System.Drawing.Color.DarkGreen
        Me.txtNetFeesPaid.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtNetFeesPaid.ForeColor = System.Drawing.Color.White
        Me.txtNetFeesPaid.Location = New System.Drawing.Point(74, 18)
        Me.txtNetFeesPaid.Name = "txtNetFeesPaid"
        Me.txtNetFeesPaid.ReadOnly = True
        Me.txtNetFeesPaid.Size = New System.Drawing.Size(56, 23)
        Me.txtNetFeesPaid.TabIndex = 128
        Me.ToolTipTra.SetToolTip(Me.txtNetFeesPaid, "Net School Fees Paid")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Tan
        Me.Panel5.Controls.Add(Me.cmdLpTC)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.txten_studNo)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.txten_termcode)
        Me.Panel5.Controls.Add(Me.cmdSelectStudent)
        Me.Panel5.Location = New System.Drawing.Point(6, 7)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(357, 48)
        Me.Panel5.TabIndex = 136
        '
        'cmdLpTC
        '
        Me.cmdLpTC.BackColor = System.Drawing.Color.Silver
        Me.cmdLpTC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLpTC.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdLpTC.ForeColor = System.Drawing.Color.Teal
        Me.cmdLpTC.Location = New System.Drawing.Point(326, 20)
        Me.cmdLpTC.Name = "cmdLpTC"
        Me.cmdLpTC.Size = New System.Drawing.Size(24, 22)
        Me.cmdLpTC.TabIndex = 135
        Me.ToolTipTra.SetToolTip(Me.cmdLpTC, "Look for student's class term")
        Me.cmdLpTC.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label38.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label38.Location = New System.Drawing.Point(3, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 18)
        Me.Label38.TabIndex = 124
        Me.Label38.Text = "Student #"
        '
        'txten_studNo
        '
        Me.txten_studNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txten_studNo.ForeColor = System.Drawing.Color.Teal
        Me.txten_studNo.Location = New System.Drawing.Point(5, 19)
        Me.txten_studNo.Name = "txten_studNo"
        Me.txten_studNo.ReadOnly = True
        Me.txten_studNo.Size = New System.Drawing.Size(156, 23)
        Me.txten_studNo.TabIndex = 125
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label37.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label37.Location = New System.Drawing.Point(221, 1)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 18)
        Me.Label37.TabIndex = 126
        Me.Label37.Text = "Term Code"
        '
        'txten_termcode
        '
        Me.txten_termcode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txten_termcode.ForeColor = System.Drawing.Color.Teal
        Me.txten_termcode.Location = New System.Drawing.Point(224, 19)
        Me.txten_termcode.Name = "txten_termcode"
        Me.txten_termcode.ReadOnly = True
        Me.txten_termcode.Size = New System.Drawing.Size(101, 23)
        Me.txten_termcode.TabIndex = 127
        '
        'cmdSelectStudent
        '
        Me.cmdSelectStudent.BackColor = System.Drawing.Color.Silver
        Me.cmdSelectStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSelectStudent.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdSelectStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdSelectStudent.Location = New System.Drawing.Point(162, 20)
        Me.cmdSelectStudent.Name = "cmdSelectStudent"
        Me.cmdSelectStudent.Size = New System.Drawing.Size(24, 22)
        Me.cmdSelectStudent.TabIndex = 123
        Me.ToolTipTra.SetToolTip(Me.cmdSelectStudent, "Look for student")
        Me.cmdSelectStudent.UseVisualStyleBackColor = False
        '
        'dgviewer
        '
        Me.dgviewer.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.dgviewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgviewer.BackColor = System.Drawing.Color.GhostWhite
        Me.dgviewer.BackgroundColor = System.Drawing.Color.Lavender
        Me.dgviewer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgviewer.CaptionBackColor = System.Drawing.Color.Teal
        Me.dgviewer.CaptionForeColor = System.Drawing.Color.White
        Me.dgviewer.CaptionText = "Fee Structure"
        Me.dgviewer.DataMember = ""
        Me.dgviewer.FlatMode = True
        Me.dgviewer.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgviewer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.GridLineColor = System.Drawing.Color.RoyalBlue
        Me.dgviewer.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dgviewer.HeaderForeColor = System.Drawing.Color.Lavender
        Me.dgviewer.LinkColor = System.Drawing.Color.Teal
        Me.dgviewer.Location = New System.Drawing.Point(6, 114)
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ParentRowsBackColor = System.Drawing.Color.Lavender
        Me.dgviewer.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.PreferredColumnWidth = 50
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeaderWidth = 5
        Me.dgviewer.SelectionBackColor = System.Drawing.Color.Teal
        Me.dgviewer.SelectionForeColor = System.Drawing.Color.PaleGreen
        Me.dgviewer.Size = New System.Drawing.Size(357, 200)
        Me.dgviewer.TabIndex = 132
        Me.ToolTipTra.SetToolTip(Me.dgviewer, "Put Amounts you want to pay under the Paying Column")
        '
        'chkStudent
        '
        Me.chkStudent.AutoSize = True
        Me.chkStudent.ForeColor = System.Drawing.Color.White
        Me.chkStudent.Location = New System.Drawing.Point(5, 3)
        Me.chkStudent.Name = "chkStudent"
        Me.chkStudent.Size = New System.Drawing.Size(71, 20)
        Me.chkStudent.TabIndex = 122
        Me.chkStudent.Text = "Student"
        Me.ToolTipTra.SetToolTip(Me.chkStudent, "Click here to look for student")
        Me.chkStudent.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.lblNoStatus)
        Me.Panel3.Controls.Add(Me.picStudent)
        Me.Panel3.Controls.Add(Me.picRecordTransactions)
        Me.Panel3.Controls.Add(Me.rdPaying)
        Me.Panel3.Controls.Add(Me.rdReceiving)
        Me.Panel3.Location = New System.Drawing.Point(5, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(675, 52)
        Me.Panel3.TabIndex = 3
        '
        'lblNoStatus
        '
        Me.lblNoStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNoStatus.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoStatus.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblNoStatus.Location = New System.Drawing.Point(257, 18)
        Me.lblNoStatus.Name = "lblNoStatus"
        Me.lblNoStatus.Size = New System.Drawing.Size(354, 18)
        Me.lblNoStatus.TabIndex = 121
        Me.lblNoStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picStudent
        '
        Me.picStudent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picStudent.BackColor = System.Drawing.Color.White
        Me.picStudent.Image = CType(resources.GetObject("picStudent.Image"), System.Drawing.Image)
        Me.picStudent.Location = New System.Drawing.Point(617, 3)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(54, 47)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 32
        Me.picStudent.TabStop = False
        Me.picStudent.Visible = False
        '
        'picRecordTransactions
        '
        Me.picRecordTransactions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picRecordTransactions.BackColor = System.Drawing.Color.White
        Me.picRecordTransactions.Image = CType(resources.GetObject("picRecordTransactions.Image"), System.Drawing.Image)
        Me.picRecordTransactions.Location = New System.Drawing.Point(3, 1)
        Me.picRecordTransactions.Name = "picRecordTransactions"
        Me.picRecordTransactions.Size = New System.Drawing.Size(57, 49)
        Me.picRecordTransactions.TabIndex = 31
        Me.picRecordTransactions.TabStop = False
        '
        'rdPaying
        '
        Me.rdPaying.AutoSize = True
        Me.rdPaying.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdPaying.ForeColor = System.Drawing.Color.DarkRed
        Me.rdPaying.Location = New System.Drawing.Point(166, 16)
        Me.rdPaying.Name = "rdPaying"
        Me.rdPaying.Size = New System.Drawing.Size(66, 22)
        Me.rdPaying.TabIndex = 1
        Me.rdPaying.TabStop = True
        Me.rdPaying.Text = "&Paying"
        Me.rdPaying.UseVisualStyleBackColor = True
        '
        'rdReceiving
        '
        Me.rdReceiving.AutoSize = True
        Me.rdReceiving.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdReceiving.ForeColor = System.Drawing.Color.DarkGreen
        Me.rdReceiving.Location = New System.Drawing.Point(69, 16)
        Me.rdReceiving.Name = "rdReceiving"
        Me.rdReceiving.Size = New System.Drawing.Size(85, 22)
        Me.rdReceiving.TabIndex = 0
        Me.rdReceiving.TabStop = True
        Me.rdReceiving.Text = "&Receiving"
        Me.rdReceiving.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.Color.Silver
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(753, 471)
        Me.cmdDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(61, 27)
        Me.cmdDelete.TabIndex = 2
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdCreate
        '
        Me.cmdCreate.BackColor = System.Drawing.Color.Silver
        Me.cmdCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCreate.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCreate.ForeColor = System.Drawing.Color.Teal
        Me.cmdCreate.Location = New System.Drawing.Point(604, 471)
        Me.cmdCreate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdCreate.Name = "cmdCreate"
        Me.cmdCreate.Size = New System.Drawing.Size(69, 27)
        Me.cmdCreate.TabIndex = 0
        Me.cmdCreate.Text = "&Transact"
        Me.cmdCreate.UseVisualStyleBackColor = False
        '
        'cmdNew
        '
        Me.cmdNew.BackColor = System.Drawing.Color.Silver
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNew.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.ForeColor = System.Drawing.Color.Teal
        Me.cmdNew.Location = New System.Drawing.Point(8, 471)
        Me.cmdNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(127, 27)
        Me.cmdNew.TabIndex = 105
        Me.cmdNew.Text = "&New Transaction"
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.Silver
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.Color.Teal
        Me.cmdNext.Location = New System.Drawing.Point(528, 471)
        Me.cmdNext.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(69, 27)
        Me.cmdNext.TabIndex = 106
        Me.cmdNext.Text = "&Next |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.Color.Silver
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.Teal
        Me.cmdBack.Location = New System.Drawing.Point(457, 471)
        Me.cmdBack.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(69, 27)
        Me.cmdBack.TabIndex = 107
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'lblExempted
        '
        Me.lblExempted.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExempted.AutoSize = True
        Me.lblExempted.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExempted.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.lblExempted.Location = New System.Drawing.Point(83, 5)
        Me.lblExempted.Name = "lblExempted"
        Me.lblExempted.Size = New System.Drawing.Size(57, 16)
        Me.lblExempted.TabIndex = 139
        Me.lblExempted.Text = "Exempted"
        Me.ToolTipTra.SetToolTip(Me.lblExempted, "Student is exempted from paying School Fees")
        Me.lblExempted.Visible = False
        '
        'frmTransaction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(894, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.cmdCreate)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTransaction"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.panel_Transact.ResumeLayout(False)
        Me.panel_Transact.PerformLayout()
        Me.panel_transaction.ResumeLayout(False)
        Me.panel_transaction.PerformLayout()
        Me.panel_student.ResumeLayout(False)
        Me.panel_student.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRecordTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
