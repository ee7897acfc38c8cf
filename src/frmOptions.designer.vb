<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.v11Command = New System.Data.OleDb.OleDbCommand()
        Me.v11Connection = New System.Data.OleDb.OleDbConnection()
        Me.v11DataSet = New System.Data.DataSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.groupMore = New System.Windows.Forms.GroupBox()
        Me.pixMore = New System.Windows.Forms.Panel()
        Me.grpTermDates = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.dateNextTerm = New System.Windows.Forms.DateTimePicker()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dateMidTermStart = New System.Windows.Forms.DateTimePicker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmbNoWeeks = New System.Windows.Forms.ComboBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.cmbHolidays = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.cmbMidTermDays = New System.Windows.Forms.ComboBox()
        Me.dateTermEnd = New System.Windows.Forms.DateTimePicker()
        Me.dateTermStart = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdLpVerify = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmbTermDays = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.cmbTerm = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtTermDatesID = New System.Windows.Forms.TextBox()
        Me.cmdLp = New System.Windows.Forms.Button()
        Me.GroupBoxN = New System.Windows.Forms.GroupBox()
        Me.cmdChooseFromList = New System.Windows.Forms.Button()
        Me.chkCustomNotice = New System.Windows.Forms.CheckBox()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.lblBodyC = New System.Windows.Forms.Label()
        Me.lblHeadingC = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAN_Note = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAN_ID = New System.Windows.Forms.TextBox()
        Me.lblBody = New System.Windows.Forms.Label()
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmdLU = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAN_Body = New System.Windows.Forms.TextBox()
        Me.txtAN_Heading = New System.Windows.Forms.TextBox()
        Me.GroupBoxU = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TimeC = New System.Windows.Forms.DateTimePicker()
        Me.dateC = New System.Windows.Forms.DateTimePicker()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbID = New System.Windows.Forms.ListBox()
        Me.lbMembers = New System.Windows.Forms.ListBox()
        Me.cmdMembers = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtPostal = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmdLookupMaritalStatus = New System.Windows.Forms.Button()
        Me.txtResidential = New System.Windows.Forms.TextBox()
        Me.cmdLookupBusiness = New System.Windows.Forms.Button()
        Me.cmdLookupProfession = New System.Windows.Forms.Button()
        Me.cmbBusiness = New System.Windows.Forms.ComboBox()
        Me.cmbProfession = New System.Windows.Forms.ComboBox()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.txtPlaceBusiness = New System.Windows.Forms.TextBox()
        Me.txtPlaceWork = New System.Windows.Forms.TextBox()
        Me.cmbMaritalStatus = New System.Windows.Forms.ComboBox()
        Me.cmbGender = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdParent = New System.Windows.Forms.Button()
        Me.OptionDetails = New System.Windows.Forms.GroupBox()
        Me.cmdOptionLookup = New System.Windows.Forms.Button()
        Me.txtLabelB = New System.Windows.Forms.TextBox()
        Me.cmdOpenBig = New System.Windows.Forms.Button()
        Me.cmbAY = New System.Windows.Forms.ComboBox()
        Me.lblEx1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLabelA = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.lblEx2 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lblEx3 = New System.Windows.Forms.Label()
        Me.TimeCreated = New System.Windows.Forms.DateTimePicker()
        Me.numRateB = New System.Windows.Forms.NumericUpDown()
        Me.dateCreated = New System.Windows.Forms.DateTimePicker()
        Me.lblEx4 = New System.Windows.Forms.Label()
        Me.txtUserID = New System.Windows.Forms.TextBox()
        Me.lblEx5 = New System.Windows.Forms.Label()
        Me.cmdOptionInfo = New System.Windows.Forms.Button()
        Me.numRateA = New System.Windows.Forms.NumericUpDown()
        Me.lblAggregateScore = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.cmbAggregate = New System.Windows.Forms.ComboBox()
        Me.txtMax = New System.Windows.Forms.TextBox()
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.lblMax = New System.Windows.Forms.Label()
        Me.lblMin = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtIDNo = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdSelectOption = New System.Windows.Forms.Button()
        Me.cmdNew = New System.Windows.Forms.Button()
        Me.cmbSelectOption = New System.Windows.Forms.ComboBox()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdUpdate = New System.Windows.Forms.Button()
        Me.cmdFind = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdRefreshInfo = New System.Windows.Forms.Button()
        Me.mytooltip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.groupMore.SuspendLayout()
        Me.pixMore.SuspendLayout()
        Me.grpTermDates.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBoxN.SuspendLayout()
        Me.GroupBoxU.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.OptionDetails.SuspendLayout()
        CType(Me.numRateB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRateA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        'v11Connection
        '
        '
        'v11DataSet
        '
        Me.v11DataSet.DataSetName = "NewDataSet"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.groupMore)
        Me.GroupBox1.Controls.Add(Me.OptionDetails)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(7, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(970, 460)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'groupMore
        '
        Me.groupMore.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupMore.Controls.Add(Me.pixMore)
        Me.groupMore.Controls.Add(Me.Panel3)
        Me.groupMore.Controls.Add(Me.cmdMembers)
        Me.groupMore.Controls.Add(Me.Panel1)
        Me.groupMore.Controls.Add(Me.cmdParent)
        Me.groupMore.Location = New System.Drawing.Point(298, 8)
        Me.groupMore.Name = "groupMore"
        Me.groupMore.Size = New System.Drawing.Size(665, 447)
        Me.groupMore.TabIndex = 3
        Me.groupMore.TabStop = False
        '
        'pixMore
        '
        Me.pixMore.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pixMore.BackColor = System.Drawing.Color.SlateGray
        Me.pixMore.Controls.Add(Me.grpTermDates)
        Me.pixMore.Controls.Add(Me.GroupBoxN)
        Me.pixMore.Controls.Add(Me.GroupBoxU)
        Me.pixMore.Location = New System.Drawing.Point(6, 12)
        Me.pixMore.Name = "pixMore"
        Me.pixMore.Size = New System.Drawing.Size(653, 430)
        Me.pixMore.TabIndex = 4
        '
        'grpTermDates
        '
        Me.grpTermDates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTermDates.BackColor = System.Drawing.Color.SlateGray
        Me.grpTermDates.Controls.Add(Me.Panel6)
        Me.grpTermDates.Controls.Add(Me.Panel5)
        Me.grpTermDates.Controls.Add(Me.Panel4)
        Me.grpTermDates.Controls.Add(Me.Panel2)
        Me.grpTermDates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpTermDates.Location = New System.Drawing.Point(8, 3)
        Me.grpTermDates.Name = "grpTermDates"
        Me.grpTermDates.Size = New System.Drawing.Size(636, 347)
        Me.grpTermDates.TabIndex = 157
        Me.grpTermDates.TabStop = False
        Me.grpTermDates.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.dateNextTerm)
        Me.Panel6.Controls.Add(Me.Label66)
        Me.Panel6.Controls.Add(Me.dateMidTermStart)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Location = New System.Drawing.Point(344, 93)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(268, 167)
        Me.Panel6.TabIndex = 173
        '
        'dateNextTerm
        '
        Me.dateNextTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateNextTerm.CustomFormat = "dd/MM/yyyy"
        Me.dateNextTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dateNextTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateNextTerm.Location = New System.Drawing.Point(114, 131)
        Me.dateNextTerm.Name = "dateNextTerm"
        Me.dateNextTerm.Size = New System.Drawing.Size(136, 21)
        Me.dateNextTerm.TabIndex = 155
        '
        'Label66
        '
        Me.Label66.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label66.Location = New System.Drawing.Point(15, 133)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(91, 13)
        Me.Label66.TabIndex = 161
        Me.Label66.Text = "Next Term Begins"
        '
        'dateMidTermStart
        '
        Me.dateMidTermStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateMidTermStart.CustomFormat = "dd/MM/yyyy"
        Me.dateMidTermStart.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dateMidTermStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateMidTermStart.Location = New System.Drawing.Point(114, 105)
        Me.dateMidTermStart.Name = "dateMidTermStart"
        Me.dateMidTermStart.Size = New System.Drawing.Size(136, 21)
        Me.dateMidTermStart.TabIndex = 153
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label22.Location = New System.Drawing.Point(30, 107)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 13)
        Me.Label22.TabIndex = 159
        Me.Label22.Text = "Mid Term Start"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Controls.Add(Me.cmbNoWeeks)
        Me.Panel5.Controls.Add(Me.Label89)
        Me.Panel5.Controls.Add(Me.cmbHolidays)
        Me.Panel5.Controls.Add(Me.Label87)
        Me.Panel5.Controls.Add(Me.cmbMidTermDays)
        Me.Panel5.Controls.Add(Me.dateTermEnd)
        Me.Panel5.Controls.Add(Me.dateTermStart)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Location = New System.Drawing.Point(20, 92)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(315, 233)
        Me.Panel5.TabIndex = 172
        '
        'cmbNoWeeks
        '
        Me.cmbNoWeeks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNoWeeks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbNoWeeks.FormattingEnabled = True
        Me.cmbNoWeeks.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.cmbNoWeeks.Location = New System.Drawing.Point(121, 164)
        Me.cmbNoWeeks.Name = "cmbNoWeeks"
        Me.cmbNoWeeks.Size = New System.Drawing.Size(136, 21)
        Me.cmbNoWeeks.TabIndex = 164
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label89.Location = New System.Drawing.Point(21, 168)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(93, 13)
        Me.Label89.TabIndex = 165
        Me.Label89.Text = "Number of Weeks"
        '
        'cmbHolidays
        '
        Me.cmbHolidays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHolidays.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbHolidays.FormattingEnabled = True
        Me.cmbHolidays.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5"})
        Me.cmbHolidays.Location = New System.Drawing.Point(121, 136)
        Me.cmbHolidays.Name = "cmbHolidays"
        Me.cmbHolidays.Size = New System.Drawing.Size(136, 21)
        Me.cmbHolidays.TabIndex = 162
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label87.Location = New System.Drawing.Point(67, 140)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(47, 13)
        Me.Label87.TabIndex = 163
        Me.Label87.Text = "Holidays"
        '
        'cmbMidTermDays
        '
        Me.cmbMidTermDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMidTermDays.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbMidTermDays.FormattingEnabled = True
        Me.cmbMidTermDays.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5"})
        Me.cmbMidTermDays.Location = New System.Drawing.Point(121, 108)
        Me.cmbMidTermDays.Name = "cmbMidTermDays"
        Me.cmbMidTermDays.Size = New System.Drawing.Size(136, 21)
        Me.cmbMidTermDays.TabIndex = 154
        '
        'dateTermEnd
        '
        Me.dateTermEnd.CustomFormat = "dd/MM/yyyy"
        Me.dateTermEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dateTermEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTermEnd.Location = New System.Drawing.Point(121, 83)
        Me.dateTermEnd.Name = "dateTermEnd"
        Me.dateTermEnd.Size = New System.Drawing.Size(136, 21)
        Me.dateTermEnd.TabIndex = 151
        '
        'dateTermStart
        '
        Me.dateTermStart.CustomFormat = "dd/MM/yyyy"
        Me.dateTermStart.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dateTermStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTermStart.Location = New System.Drawing.Point(121, 58)
        Me.dateTermStart.Name = "dateTermStart"
        Me.dateTermStart.Size = New System.Drawing.Size(136, 21)
        Me.dateTermStart.TabIndex = 150
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label23.Location = New System.Drawing.Point(58, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 156
        Me.Label23.Text = "Term Start"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label25.Location = New System.Drawing.Point(36, 112)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 13)
        Me.Label25.TabIndex = 158
        Me.Label25.Text = "Mid Term Days"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label26.Location = New System.Drawing.Point(61, 85)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(53, 13)
        Me.Label26.TabIndex = 157
        Me.Label26.Text = "Term End"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.cmdLpVerify)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.cmbTermDays)
        Me.Panel4.Location = New System.Drawing.Point(344, 273)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(269, 52)
        Me.Panel4.TabIndex = 171
        '
        'cmdLpVerify
        '
        Me.cmdLpVerify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLpVerify.BackColor = System.Drawing.Color.SlateGray
        Me.cmdLpVerify.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLpVerify.Location = New System.Drawing.Point(203, 16)
        Me.cmdLpVerify.Name = "cmdLpVerify"
        Me.cmdLpVerify.Size = New System.Drawing.Size(20, 22)
        Me.cmdLpVerify.TabIndex = 161
        Me.cmdLpVerify.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label21.Location = New System.Drawing.Point(44, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = "Term Days"
        '
        'cmbTermDays
        '
        Me.cmbTermDays.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTermDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermDays.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbTermDays.FormattingEnabled = True
        Me.cmbTermDays.Items.AddRange(New Object() {"", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90"})
        Me.cmbTermDays.Location = New System.Drawing.Point(114, 17)
        Me.cmbTermDays.Name = "cmbTermDays"
        Me.cmbTermDays.Size = New System.Drawing.Size(89, 21)
        Me.cmbTermDays.TabIndex = 152
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.cmbAcademicYear)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.cmbTerm)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.txtTermDatesID)
        Me.Panel2.Controls.Add(Me.cmdLp)
        Me.Panel2.Location = New System.Drawing.Point(20, 30)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(593, 52)
        Me.Panel2.TabIndex = 170
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.ItemHeight = 13
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(108, 15)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(104, 21)
        Me.cmbAcademicYear.TabIndex = 168
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Teal
        Me.Label32.Location = New System.Drawing.Point(29, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(79, 13)
        Me.Label32.TabIndex = 169
        Me.Label32.Text = "Academic Year"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label62.Location = New System.Drawing.Point(223, 19)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 13)
        Me.Label62.TabIndex = 167
        Me.Label62.Text = "Term"
        '
        'cmbTerm
        '
        Me.cmbTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 13
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(254, 15)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(75, 21)
        Me.cmbTerm.TabIndex = 166
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label24.Location = New System.Drawing.Point(380, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 13)
        Me.Label24.TabIndex = 149
        Me.Label24.Text = "Term Dates #"
        '
        'txtTermDatesID
        '
        Me.txtTermDatesID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTermDatesID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTermDatesID.ForeColor = System.Drawing.Color.Teal
        Me.txtTermDatesID.Location = New System.Drawing.Point(458, 15)
        Me.txtTermDatesID.MaxLength = 50
        Me.txtTermDatesID.Name = "txtTermDatesID"
        Me.txtTermDatesID.Size = New System.Drawing.Size(63, 21)
        Me.txtTermDatesID.TabIndex = 4
        Me.txtTermDatesID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdLp
        '
        Me.cmdLp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLp.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdLp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLp.ForeColor = System.Drawing.Color.Maroon
        Me.cmdLp.Location = New System.Drawing.Point(523, 3)
        Me.cmdLp.Name = "cmdLp"
        Me.cmdLp.Size = New System.Drawing.Size(67, 46)
        Me.cmdLp.TabIndex = 1
        Me.cmdLp.Text = "Look up!"
        Me.mytooltip.SetToolTip(Me.cmdLp, "Look for Term Dates")
        Me.cmdLp.UseVisualStyleBackColor = False
        '
        'GroupBoxN
        '
        Me.GroupBoxN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxN.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBoxN.Controls.Add(Me.cmdChooseFromList)
        Me.GroupBoxN.Controls.Add(Me.chkCustomNotice)
        Me.GroupBoxN.Controls.Add(Me.cmdHelp)
        Me.GroupBoxN.Controls.Add(Me.lblBodyC)
        Me.GroupBoxN.Controls.Add(Me.lblHeadingC)
        Me.GroupBoxN.Controls.Add(Me.Label20)
        Me.GroupBoxN.Controls.Add(Me.txtAN_Note)
        Me.GroupBoxN.Controls.Add(Me.Label19)
        Me.GroupBoxN.Controls.Add(Me.txtAN_ID)
        Me.GroupBoxN.Controls.Add(Me.lblBody)
        Me.GroupBoxN.Controls.Add(Me.lblHeading)
        Me.GroupBoxN.Controls.Add(Me.Label18)
        Me.GroupBoxN.Controls.Add(Me.Label15)
        Me.GroupBoxN.Controls.Add(Me.cmdLU)
        Me.GroupBoxN.Controls.Add(Me.Label14)
        Me.GroupBoxN.Controls.Add(Me.Label1)
        Me.GroupBoxN.Controls.Add(Me.txtAN_Body)
        Me.GroupBoxN.Controls.Add(Me.txtAN_Heading)
        Me.GroupBoxN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxN.Location = New System.Drawing.Point(8, 3)
        Me.GroupBoxN.Name = "GroupBoxN"
        Me.GroupBoxN.Size = New System.Drawing.Size(636, 347)
        Me.GroupBoxN.TabIndex = 156
        Me.GroupBoxN.TabStop = False
        Me.GroupBoxN.Visible = False
        '
        'cmdChooseFromList
        '
        Me.cmdChooseFromList.BackColor = System.Drawing.Color.Gray
        Me.cmdChooseFromList.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdChooseFromList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChooseFromList.ForeColor = System.Drawing.Color.Cyan
        Me.cmdChooseFromList.Location = New System.Drawing.Point(176, 36)
        Me.cmdChooseFromList.Name = "cmdChooseFromList"
        Me.cmdChooseFromList.Size = New System.Drawing.Size(110, 20)
        Me.cmdChooseFromList.TabIndex = 156
        Me.cmdChooseFromList.Text = "&Choose from a List"
        Me.mytooltip.SetToolTip(Me.cmdChooseFromList, "Look for Notice")
        Me.cmdChooseFromList.UseVisualStyleBackColor = False
        '
        'chkCustomNotice
        '
        Me.chkCustomNotice.AutoSize = True
        Me.chkCustomNotice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCustomNotice.ForeColor = System.Drawing.Color.FloralWhite
        Me.chkCustomNotice.Location = New System.Drawing.Point(87, 17)
        Me.chkCustomNotice.Name = "chkCustomNotice"
        Me.chkCustomNotice.Size = New System.Drawing.Size(152, 17)
        Me.chkCustomNotice.TabIndex = 155
        Me.chkCustomNotice.Text = "Manage New Notice"
        Me.chkCustomNotice.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.BackColor = System.Drawing.Color.Gray
        Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
        Me.cmdHelp.Location = New System.Drawing.Point(547, 130)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(24, 23)
        Me.cmdHelp.TabIndex = 154
        Me.mytooltip.SetToolTip(Me.cmdHelp, "Look for Notice")
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'lblBodyC
        '
        Me.lblBodyC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBodyC.AutoSize = True
        Me.lblBodyC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBodyC.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblBodyC.Location = New System.Drawing.Point(84, 267)
        Me.lblBodyC.Name = "lblBodyC"
        Me.lblBodyC.Size = New System.Drawing.Size(13, 13)
        Me.lblBodyC.TabIndex = 153
        Me.lblBodyC.Text = "0"
        '
        'lblHeadingC
        '
        Me.lblHeadingC.AutoSize = True
        Me.lblHeadingC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadingC.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblHeadingC.Location = New System.Drawing.Point(84, 86)
        Me.lblHeadingC.Name = "lblHeadingC"
        Me.lblHeadingC.Size = New System.Drawing.Size(13, 13)
        Me.lblHeadingC.TabIndex = 152
        Me.lblHeadingC.Text = "0"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label20.Location = New System.Drawing.Point(84, 290)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 151
        Me.Label20.Text = "Note"
        '
        'txtAN_Note
        '
        Me.txtAN_Note.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAN_Note.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAN_Note.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAN_Note.ForeColor = System.Drawing.Color.Teal
        Me.txtAN_Note.Location = New System.Drawing.Point(86, 310)
        Me.txtAN_Note.MaxLength = 100
        Me.txtAN_Note.Name = "txtAN_Note"
        Me.txtAN_Note.Size = New System.Drawing.Size(460, 23)
        Me.txtAN_Note.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label19.Location = New System.Drawing.Point(432, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 149
        Me.Label19.Text = "Notice #"
        '
        'txtAN_ID
        '
        Me.txtAN_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAN_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAN_ID.ForeColor = System.Drawing.Color.Teal
        Me.txtAN_ID.Location = New System.Drawing.Point(481, 26)
        Me.txtAN_ID.MaxLength = 50
        Me.txtAN_ID.Name = "txtAN_ID"
        Me.txtAN_ID.Size = New System.Drawing.Size(65, 23)
        Me.txtAN_ID.TabIndex = 4
        Me.txtAN_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBody
        '
        Me.lblBody.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBody.AutoSize = True
        Me.lblBody.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBody.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblBody.Location = New System.Drawing.Point(216, 267)
        Me.lblBody.Name = "lblBody"
        Me.lblBody.Size = New System.Drawing.Size(41, 13)
        Me.lblBody.TabIndex = 147
        Me.lblBody.Text = "0 of 50"
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblHeading.Location = New System.Drawing.Point(216, 86)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(41, 13)
        Me.lblHeading.TabIndex = 146
        Me.lblHeading.Text = "0 of 50"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.Menu
        Me.Label18.Location = New System.Drawing.Point(435, 267)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 13)
        Me.Label18.TabIndex = 145
        Me.Label18.Text = "Max. 1000 characters"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.Menu
        Me.Label15.Location = New System.Drawing.Point(447, 86)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 144
        Me.Label15.Text = "Max. 50 characters"
        '
        'cmdLU
        '
        Me.cmdLU.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLU.BackColor = System.Drawing.Color.Gray
        Me.cmdLU.Location = New System.Drawing.Point(547, 60)
        Me.cmdLU.Name = "cmdLU"
        Me.cmdLU.Size = New System.Drawing.Size(24, 23)
        Me.cmdLU.TabIndex = 1
        Me.mytooltip.SetToolTip(Me.cmdLU, "Look for Notice")
        Me.cmdLU.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label14.Location = New System.Drawing.Point(84, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Notice Body"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label1.Location = New System.Drawing.Point(84, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Notice Heading"
        '
        'txtAN_Body
        '
        Me.txtAN_Body.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAN_Body.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAN_Body.ForeColor = System.Drawing.Color.Teal
        Me.txtAN_Body.Location = New System.Drawing.Point(86, 130)
        Me.txtAN_Body.MaxLength = 1000
        Me.txtAN_Body.Multiline = True
        Me.txtAN_Body.Name = "txtAN_Body"
        Me.txtAN_Body.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAN_Body.Size = New System.Drawing.Size(460, 134)
        Me.txtAN_Body.TabIndex = 2
        '
        'txtAN_Heading
        '
        Me.txtAN_Heading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAN_Heading.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAN_Heading.ForeColor = System.Drawing.Color.Teal
        Me.txtAN_Heading.Location = New System.Drawing.Point(86, 60)
        Me.txtAN_Heading.MaxLength = 50
        Me.txtAN_Heading.Name = "txtAN_Heading"
        Me.txtAN_Heading.Size = New System.Drawing.Size(460, 23)
        Me.txtAN_Heading.TabIndex = 0
        '
        'GroupBoxU
        '
        Me.GroupBoxU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxU.BackColor = System.Drawing.Color.SlateGray
        Me.GroupBoxU.Controls.Add(Me.Panel7)
        Me.GroupBoxU.Location = New System.Drawing.Point(8, 351)
        Me.GroupBoxU.Name = "GroupBoxU"
        Me.GroupBoxU.Size = New System.Drawing.Size(636, 71)
        Me.GroupBoxU.TabIndex = 155
        Me.GroupBoxU.TabStop = False
        Me.GroupBoxU.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.TimeC)
        Me.Panel7.Controls.Add(Me.dateC)
        Me.Panel7.Controls.Add(Me.txtU)
        Me.Panel7.Location = New System.Drawing.Point(20, 16)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(592, 45)
        Me.Panel7.TabIndex = 155
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Teal
        Me.Label16.Location = New System.Drawing.Point(275, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 13)
        Me.Label16.TabIndex = 154
        Me.Label16.Text = "DateTime"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(19, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 13)
        Me.Label17.TabIndex = 153
        Me.Label17.Text = "User ID"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimeC
        '
        Me.TimeC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TimeC.CustomFormat = "H:mm:ss"
        Me.TimeC.Enabled = False
        Me.TimeC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeC.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TimeC.Location = New System.Drawing.Point(472, 11)
        Me.TimeC.Name = "TimeC"
        Me.TimeC.Size = New System.Drawing.Size(100, 21)
        Me.TimeC.TabIndex = 152
        '
        'dateC
        '
        Me.dateC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateC.CustomFormat = "dd/MM/yyyy"
        Me.dateC.Enabled = False
        Me.dateC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateC.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateC.Location = New System.Drawing.Point(354, 11)
        Me.dateC.Name = "dateC"
        Me.dateC.Size = New System.Drawing.Size(118, 21)
        Me.dateC.TabIndex = 151
        '
        'txtU
        '
        Me.txtU.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtU.BackColor = System.Drawing.SystemColors.Control
        Me.txtU.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU.ForeColor = System.Drawing.Color.Maroon
        Me.txtU.Location = New System.Drawing.Point(74, 11)
        Me.txtU.Name = "txtU"
        Me.txtU.ReadOnly = True
        Me.txtU.Size = New System.Drawing.Size(126, 21)
        Me.txtU.TabIndex = 150
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.lbID)
        Me.Panel3.Controls.Add(Me.lbMembers)
        Me.Panel3.Location = New System.Drawing.Point(370, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(283, 379)
        Me.Panel3.TabIndex = 145
        '
        'lbID
        '
        Me.lbID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbID.BackColor = System.Drawing.Color.Gainsboro
        Me.lbID.Font = New System.Drawing.Font("Eras Demi ITC", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbID.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lbID.FormattingEnabled = True
        Me.lbID.HorizontalScrollbar = True
        Me.lbID.ItemHeight = 14
        Me.lbID.Location = New System.Drawing.Point(5, 5)
        Me.lbID.Name = "lbID"
        Me.lbID.Size = New System.Drawing.Size(96, 368)
        Me.lbID.TabIndex = 48
        Me.mytooltip.SetToolTip(Me.lbID, "Double-click to view more student informaiton")
        '
        'lbMembers
        '
        Me.lbMembers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbMembers.BackColor = System.Drawing.Color.Gainsboro
        Me.lbMembers.Font = New System.Drawing.Font("Eras Demi ITC", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMembers.ForeColor = System.Drawing.Color.Teal
        Me.lbMembers.FormattingEnabled = True
        Me.lbMembers.HorizontalScrollbar = True
        Me.lbMembers.ItemHeight = 14
        Me.lbMembers.Location = New System.Drawing.Point(103, 5)
        Me.lbMembers.Name = "lbMembers"
        Me.lbMembers.Size = New System.Drawing.Size(175, 368)
        Me.lbMembers.TabIndex = 47
        '
        'cmdMembers
        '
        Me.cmdMembers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdMembers.BackColor = System.Drawing.Color.DarkGray
        Me.cmdMembers.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMembers.ForeColor = System.Drawing.Color.Maroon
        Me.cmdMembers.Location = New System.Drawing.Point(368, 19)
        Me.cmdMembers.Name = "cmdMembers"
        Me.cmdMembers.Size = New System.Drawing.Size(287, 29)
        Me.cmdMembers.TabIndex = 143
        Me.cmdMembers.Text = "[ Students ]"
        Me.cmdMembers.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.txtPostal)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.cmdLookupMaritalStatus)
        Me.Panel1.Controls.Add(Me.txtResidential)
        Me.Panel1.Controls.Add(Me.cmdLookupBusiness)
        Me.Panel1.Controls.Add(Me.cmdLookupProfession)
        Me.Panel1.Controls.Add(Me.cmbBusiness)
        Me.Panel1.Controls.Add(Me.cmbProfession)
        Me.Panel1.Controls.Add(Me.txtContact)
        Me.Panel1.Controls.Add(Me.txtPlaceBusiness)
        Me.Panel1.Controls.Add(Me.txtPlaceWork)
        Me.Panel1.Controls.Add(Me.cmbMaritalStatus)
        Me.Panel1.Controls.Add(Me.cmbGender)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(12, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(350, 380)
        Me.Panel1.TabIndex = 143
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label11.Location = New System.Drawing.Point(23, 262)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Residential"
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.ForeColor = System.Drawing.Color.Teal
        Me.txtEmail.Location = New System.Drawing.Point(99, 234)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(221, 21)
        Me.txtEmail.TabIndex = 10
        '
        'txtPostal
        '
        Me.txtPostal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostal.ForeColor = System.Drawing.Color.Teal
        Me.txtPostal.Location = New System.Drawing.Point(99, 308)
        Me.txtPostal.Multiline = True
        Me.txtPostal.Name = "txtPostal"
        Me.txtPostal.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPostal.Size = New System.Drawing.Size(221, 37)
        Me.txtPostal.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label13.Location = New System.Drawing.Point(56, 238)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Email"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label12.Location = New System.Drawing.Point(51, 308)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Postal"
        '
        'cmdLookupMaritalStatus
        '
        Me.cmdLookupMaritalStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupMaritalStatus.BackColor = System.Drawing.Color.DarkGray
        Me.cmdLookupMaritalStatus.Location = New System.Drawing.Point(320, 59)
        Me.cmdLookupMaritalStatus.Name = "cmdLookupMaritalStatus"
        Me.cmdLookupMaritalStatus.Size = New System.Drawing.Size(24, 23)
        Me.cmdLookupMaritalStatus.TabIndex = 2
        Me.cmdLookupMaritalStatus.UseVisualStyleBackColor = False
        '
        'txtResidential
        '
        Me.txtResidential.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResidential.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResidential.ForeColor = System.Drawing.Color.Teal
        Me.txtResidential.Location = New System.Drawing.Point(99, 262)
        Me.txtResidential.Multiline = True
        Me.txtResidential.Name = "txtResidential"
        Me.txtResidential.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResidential.Size = New System.Drawing.Size(221, 39)
        Me.txtResidential.TabIndex = 0
        '
        'cmdLookupBusiness
        '
        Me.cmdLookupBusiness.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupBusiness.BackColor = System.Drawing.Color.DarkGray
        Me.cmdLookupBusiness.Location = New System.Drawing.Point(320, 146)
        Me.cmdLookupBusiness.Name = "cmdLookupBusiness"
        Me.cmdLookupBusiness.Size = New System.Drawing.Size(24, 23)
        Me.cmdLookupBusiness.TabIndex = 7
        Me.cmdLookupBusiness.UseVisualStyleBackColor = False
        '
        'cmdLookupProfession
        '
        Me.cmdLookupProfession.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupProfession.BackColor = System.Drawing.Color.DarkGray
        Me.cmdLookupProfession.Location = New System.Drawing.Point(320, 88)
        Me.cmdLookupProfession.Name = "cmdLookupProfession"
        Me.cmdLookupProfession.Size = New System.Drawing.Size(24, 23)
        Me.cmdLookupProfession.TabIndex = 4
        Me.cmdLookupProfession.UseVisualStyleBackColor = False
        '
        'cmbBusiness
        '
        Me.cmbBusiness.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBusiness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBusiness.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBusiness.ForeColor = System.Drawing.Color.Teal
        Me.cmbBusiness.FormattingEnabled = True
        Me.cmbBusiness.Location = New System.Drawing.Point(99, 147)
        Me.cmbBusiness.Name = "cmbBusiness"
        Me.cmbBusiness.Size = New System.Drawing.Size(221, 21)
        Me.cmbBusiness.TabIndex = 6
        '
        'cmbProfession
        '
        Me.cmbProfession.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProfession.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfession.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProfession.ForeColor = System.Drawing.Color.Teal
        Me.cmbProfession.FormattingEnabled = True
        Me.cmbProfession.Location = New System.Drawing.Point(99, 89)
        Me.cmbProfession.Name = "cmbProfession"
        Me.cmbProfession.Size = New System.Drawing.Size(221, 21)
        Me.cmbProfession.TabIndex = 3
        '
        'txtContact
        '
        Me.txtContact.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContact.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContact.ForeColor = System.Drawing.Color.Teal
        Me.txtContact.Location = New System.Drawing.Point(99, 205)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(221, 21)
        Me.txtContact.TabIndex = 9
        '
        'txtPlaceBusiness
        '
        Me.txtPlaceBusiness.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlaceBusiness.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlaceBusiness.ForeColor = System.Drawing.Color.Teal
        Me.txtPlaceBusiness.Location = New System.Drawing.Point(99, 176)
        Me.txtPlaceBusiness.Name = "txtPlaceBusiness"
        Me.txtPlaceBusiness.Size = New System.Drawing.Size(221, 21)
        Me.txtPlaceBusiness.TabIndex = 8
        '
        'txtPlaceWork
        '
        Me.txtPlaceWork.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlaceWork.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlaceWork.ForeColor = System.Drawing.Color.Teal
        Me.txtPlaceWork.Location = New System.Drawing.Point(99, 118)
        Me.txtPlaceWork.Name = "txtPlaceWork"
        Me.txtPlaceWork.Size = New System.Drawing.Size(221, 21)
        Me.txtPlaceWork.TabIndex = 5
        '
        'cmbMaritalStatus
        '
        Me.cmbMaritalStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMaritalStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMaritalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMaritalStatus.ForeColor = System.Drawing.Color.Teal
        Me.cmbMaritalStatus.FormattingEnabled = True
        Me.cmbMaritalStatus.Location = New System.Drawing.Point(99, 60)
        Me.cmbMaritalStatus.Name = "cmbMaritalStatus"
        Me.cmbMaritalStatus.Size = New System.Drawing.Size(221, 21)
        Me.cmbMaritalStatus.TabIndex = 1
        '
        'cmbGender
        '
        Me.cmbGender.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGender.ForeColor = System.Drawing.Color.Teal
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"", "Male", "Female", "Unspecified"})
        Me.cmbGender.Location = New System.Drawing.Point(99, 31)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(221, 21)
        Me.cmbGender.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Location = New System.Drawing.Point(42, 209)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Contact"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.Location = New System.Drawing.Point(4, 180)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Business Place"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Location = New System.Drawing.Point(37, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Business"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label7.Location = New System.Drawing.Point(23, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Work Place"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(27, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Profession"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label5.Location = New System.Drawing.Point(46, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Marital"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Location = New System.Drawing.Point(45, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Gender"
        '
        'cmdParent
        '
        Me.cmdParent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdParent.BackColor = System.Drawing.Color.DarkGray
        Me.cmdParent.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdParent.ForeColor = System.Drawing.Color.Maroon
        Me.cmdParent.Location = New System.Drawing.Point(12, 19)
        Me.cmdParent.Name = "cmdParent"
        Me.cmdParent.Size = New System.Drawing.Size(352, 29)
        Me.cmdParent.TabIndex = 142
        Me.cmdParent.Text = "[ Parent ]"
        Me.cmdParent.UseVisualStyleBackColor = False
        '
        'OptionDetails
        '
        Me.OptionDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OptionDetails.Controls.Add(Me.cmdOptionLookup)
        Me.OptionDetails.Controls.Add(Me.txtLabelB)
        Me.OptionDetails.Controls.Add(Me.cmdOpenBig)
        Me.OptionDetails.Controls.Add(Me.cmbAY)
        Me.OptionDetails.Controls.Add(Me.lblEx1)
        Me.OptionDetails.Controls.Add(Me.Label3)
        Me.OptionDetails.Controls.Add(Me.txtLabelA)
        Me.OptionDetails.Controls.Add(Me.Label71)
        Me.OptionDetails.Controls.Add(Me.lblEx2)
        Me.OptionDetails.Controls.Add(Me.Label70)
        Me.OptionDetails.Controls.Add(Me.lblEx3)
        Me.OptionDetails.Controls.Add(Me.TimeCreated)
        Me.OptionDetails.Controls.Add(Me.numRateB)
        Me.OptionDetails.Controls.Add(Me.dateCreated)
        Me.OptionDetails.Controls.Add(Me.lblEx4)
        Me.OptionDetails.Controls.Add(Me.txtUserID)
        Me.OptionDetails.Controls.Add(Me.lblEx5)
        Me.OptionDetails.Controls.Add(Me.cmdOptionInfo)
        Me.OptionDetails.Controls.Add(Me.numRateA)
        Me.OptionDetails.Controls.Add(Me.lblAggregateScore)
        Me.OptionDetails.Controls.Add(Me.lbl2)
        Me.OptionDetails.Controls.Add(Me.cmbAggregate)
        Me.OptionDetails.Controls.Add(Me.txtMax)
        Me.OptionDetails.Controls.Add(Me.txtMin)
        Me.OptionDetails.Controls.Add(Me.lblMax)
        Me.OptionDetails.Controls.Add(Me.lblMin)
        Me.OptionDetails.Controls.Add(Me.txtNote)
        Me.OptionDetails.Controls.Add(Me.txtName)
        Me.OptionDetails.Controls.Add(Me.txtIDNo)
        Me.OptionDetails.Controls.Add(Me.lblName)
        Me.OptionDetails.Controls.Add(Me.lbl1)
        Me.OptionDetails.Location = New System.Drawing.Point(6, 89)
        Me.OptionDetails.Name = "OptionDetails"
        Me.OptionDetails.Size = New System.Drawing.Size(286, 366)
        Me.OptionDetails.TabIndex = 2
        Me.OptionDetails.TabStop = False
        '
        'cmdOptionLookup
        '
        Me.cmdOptionLookup.BackColor = System.Drawing.Color.Silver
        Me.cmdOptionLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOptionLookup.ForeColor = System.Drawing.Color.Teal
        Me.cmdOptionLookup.Location = New System.Drawing.Point(245, 95)
        Me.cmdOptionLookup.Name = "cmdOptionLookup"
        Me.cmdOptionLookup.Size = New System.Drawing.Size(20, 22)
        Me.cmdOptionLookup.TabIndex = 1
        Me.cmdOptionLookup.UseVisualStyleBackColor = False
        '
        'txtLabelB
        '
        Me.txtLabelB.BackColor = System.Drawing.SystemColors.Control
        Me.txtLabelB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLabelB.ForeColor = System.Drawing.Color.Maroon
        Me.txtLabelB.Location = New System.Drawing.Point(71, 115)
        Me.txtLabelB.MaxLength = 50
        Me.txtLabelB.Name = "txtLabelB"
        Me.txtLabelB.Size = New System.Drawing.Size(175, 21)
        Me.txtLabelB.TabIndex = 8
        '
        'cmdOpenBig
        '
        Me.cmdOpenBig.BackColor = System.Drawing.Color.Silver
        Me.cmdOpenBig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOpenBig.ForeColor = System.Drawing.Color.Teal
        Me.cmdOpenBig.Location = New System.Drawing.Point(245, 129)
        Me.cmdOpenBig.Name = "cmdOpenBig"
        Me.cmdOpenBig.Size = New System.Drawing.Size(20, 22)
        Me.cmdOpenBig.TabIndex = 149
        Me.cmdOpenBig.UseVisualStyleBackColor = False
        Me.cmdOpenBig.Visible = False
        '
        'cmbAY
        '
        Me.cmbAY.BackColor = System.Drawing.SystemColors.Control
        Me.cmbAY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAY.FormattingEnabled = True
        Me.cmbAY.ItemHeight = 13
        Me.cmbAY.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "-------------", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030", "-------------", "2030-2031", "2031-2032", "2032-2033", "2033-2034", "2034-2035", "2035-2036", "2036-2037", "2037-2038", "2038-2039", "2039-2040"})
        Me.cmbAY.Location = New System.Drawing.Point(71, 52)
        Me.cmbAY.Name = "cmbAY"
        Me.cmbAY.Size = New System.Drawing.Size(175, 21)
        Me.cmbAY.TabIndex = 5
        '
        'lblEx1
        '
        Me.lblEx1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEx1.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblEx1.Location = New System.Drawing.Point(15, 56)
        Me.lblEx1.Name = "lblEx1"
        Me.lblEx1.Size = New System.Drawing.Size(50, 13)
        Me.lblEx1.TabIndex = 6
        Me.lblEx1.Text = "Aca Year"
        Me.lblEx1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(15, 274)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 148
        Me.Label3.Text = "Time"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLabelA
        '
        Me.txtLabelA.BackColor = System.Drawing.SystemColors.Control
        Me.txtLabelA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLabelA.ForeColor = System.Drawing.Color.Maroon
        Me.txtLabelA.Location = New System.Drawing.Point(71, 73)
        Me.txtLabelA.MaxLength = 50
        Me.txtLabelA.Name = "txtLabelA"
        Me.txtLabelA.Size = New System.Drawing.Size(175, 21)
        Me.txtLabelA.TabIndex = 6
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label71.Location = New System.Drawing.Point(15, 250)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(50, 13)
        Me.Label71.TabIndex = 147
        Me.Label71.Text = "Date"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEx2
        '
        Me.lblEx2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEx2.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblEx2.Location = New System.Drawing.Point(15, 77)
        Me.lblEx2.Name = "lblEx2"
        Me.lblEx2.Size = New System.Drawing.Size(50, 13)
        Me.lblEx2.TabIndex = 7
        Me.lblEx2.Text = "Label A"
        Me.lblEx2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label70.Location = New System.Drawing.Point(15, 226)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(50, 13)
        Me.Label70.TabIndex = 146
        Me.Label70.Text = "User ID"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEx3
        '
        Me.lblEx3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEx3.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblEx3.Location = New System.Drawing.Point(15, 98)
        Me.lblEx3.Name = "lblEx3"
        Me.lblEx3.Size = New System.Drawing.Size(50, 13)
        Me.lblEx3.TabIndex = 8
        Me.lblEx3.Text = "Rate A"
        Me.lblEx3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimeCreated
        '
        Me.TimeCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TimeCreated.CustomFormat = "H:mm:ss"
        Me.TimeCreated.Enabled = False
        Me.TimeCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TimeCreated.Location = New System.Drawing.Point(70, 271)
        Me.TimeCreated.Name = "TimeCreated"
        Me.TimeCreated.Size = New System.Drawing.Size(175, 21)
        Me.TimeCreated.TabIndex = 145
        '
        'numRateB
        '
        Me.numRateB.BackColor = System.Drawing.SystemColors.Control
        Me.numRateB.DecimalPlaces = 2
        Me.numRateB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRateB.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.numRateB.Location = New System.Drawing.Point(71, 136)
        Me.numRateB.Name = "numRateB"
        Me.numRateB.Size = New System.Drawing.Size(175, 21)
        Me.numRateB.TabIndex = 9
        '
        'dateCreated
        '
        Me.dateCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dateCreated.CustomFormat = "dd/MM/yyyy"
        Me.dateCreated.Enabled = False
        Me.dateCreated.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateCreated.Location = New System.Drawing.Point(70, 247)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Size = New System.Drawing.Size(175, 21)
        Me.dateCreated.TabIndex = 144
        '
        'lblEx4
        '
        Me.lblEx4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEx4.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblEx4.Location = New System.Drawing.Point(15, 119)
        Me.lblEx4.Name = "lblEx4"
        Me.lblEx4.Size = New System.Drawing.Size(50, 13)
        Me.lblEx4.TabIndex = 9
        Me.lblEx4.Text = "Label B"
        Me.lblEx4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtUserID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.ForeColor = System.Drawing.Color.Maroon
        Me.txtUserID.Location = New System.Drawing.Point(70, 223)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(175, 21)
        Me.txtUserID.TabIndex = 143
        '
        'lblEx5
        '
        Me.lblEx5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEx5.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblEx5.Location = New System.Drawing.Point(15, 140)
        Me.lblEx5.Name = "lblEx5"
        Me.lblEx5.Size = New System.Drawing.Size(50, 13)
        Me.lblEx5.TabIndex = 10
        Me.lblEx5.Text = "Rate B"
        Me.lblEx5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdOptionInfo
        '
        Me.cmdOptionInfo.BackColor = System.Drawing.Color.Silver
        Me.cmdOptionInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOptionInfo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOptionInfo.ForeColor = System.Drawing.Color.Teal
        Me.cmdOptionInfo.Location = New System.Drawing.Point(2, 8)
        Me.cmdOptionInfo.Name = "cmdOptionInfo"
        Me.cmdOptionInfo.Size = New System.Drawing.Size(282, 29)
        Me.cmdOptionInfo.TabIndex = 142
        Me.cmdOptionInfo.Text = "[ Option Info. ]"
        Me.cmdOptionInfo.UseVisualStyleBackColor = False
        '
        'numRateA
        '
        Me.numRateA.BackColor = System.Drawing.SystemColors.Control
        Me.numRateA.DecimalPlaces = 2
        Me.numRateA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRateA.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.numRateA.Location = New System.Drawing.Point(71, 94)
        Me.numRateA.Name = "numRateA"
        Me.numRateA.Size = New System.Drawing.Size(175, 21)
        Me.numRateA.TabIndex = 7
        '
        'lblAggregateScore
        '
        Me.lblAggregateScore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAggregateScore.AutoSize = True
        Me.lblAggregateScore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAggregateScore.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblAggregateScore.Location = New System.Drawing.Point(102, 300)
        Me.lblAggregateScore.Name = "lblAggregateScore"
        Me.lblAggregateScore.Size = New System.Drawing.Size(58, 13)
        Me.lblAggregateScore.TabIndex = 17
        Me.lblAggregateScore.Text = "Aggregate"
        Me.lblAggregateScore.Visible = False
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.Gainsboro
        Me.lbl2.Location = New System.Drawing.Point(9, 164)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(56, 35)
        Me.lbl2.TabIndex = 16
        Me.lbl2.Text = "Note"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAggregate
        '
        Me.cmbAggregate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbAggregate.BackColor = System.Drawing.SystemColors.ControlDark
        Me.cmbAggregate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAggregate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAggregate.ForeColor = System.Drawing.Color.Maroon
        Me.cmbAggregate.FormattingEnabled = True
        Me.cmbAggregate.ItemHeight = 13
        Me.cmbAggregate.Items.AddRange(New Object() {"", "No", "Yes"})
        Me.cmbAggregate.Location = New System.Drawing.Point(169, 296)
        Me.cmbAggregate.Name = "cmbAggregate"
        Me.cmbAggregate.Size = New System.Drawing.Size(76, 21)
        Me.cmbAggregate.Sorted = True
        Me.cmbAggregate.TabIndex = 4
        Me.cmbAggregate.Visible = False
        '
        'txtMax
        '
        Me.txtMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMax.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtMax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMax.ForeColor = System.Drawing.Color.Maroon
        Me.txtMax.Location = New System.Drawing.Point(148, 320)
        Me.txtMax.MaxLength = 50
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(97, 21)
        Me.txtMax.TabIndex = 6
        Me.txtMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMax.Visible = False
        '
        'txtMin
        '
        Me.txtMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMin.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtMin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMin.ForeColor = System.Drawing.Color.Maroon
        Me.txtMin.Location = New System.Drawing.Point(148, 296)
        Me.txtMin.MaxLength = 50
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(97, 21)
        Me.txtMin.TabIndex = 5
        Me.txtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMin.Visible = False
        '
        'lblMax
        '
        Me.lblMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMax.AutoSize = True
        Me.lblMax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblMax.Location = New System.Drawing.Point(64, 323)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(77, 13)
        Me.lblMax.TabIndex = 13
        Me.lblMax.Text = "Maximum Mark"
        Me.lblMax.Visible = False
        '
        'lblMin
        '
        Me.lblMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMin.AutoSize = True
        Me.lblMin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMin.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblMin.Location = New System.Drawing.Point(67, 300)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(73, 13)
        Me.lblMin.TabIndex = 4
        Me.lblMin.Text = "Minimum Mark"
        Me.lblMin.Visible = False
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNote.BackColor = System.Drawing.SystemColors.Control
        Me.txtNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.ForeColor = System.Drawing.Color.Maroon
        Me.txtNote.Location = New System.Drawing.Point(70, 163)
        Me.txtNote.MaxLength = 100
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(175, 57)
        Me.txtNote.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Control
        Me.txtName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.Color.Maroon
        Me.txtName.Location = New System.Drawing.Point(70, 130)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(175, 21)
        Me.txtName.TabIndex = 2
        '
        'txtIDNo
        '
        Me.txtIDNo.BackColor = System.Drawing.SystemColors.Control
        Me.txtIDNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIDNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDNo.ForeColor = System.Drawing.Color.Maroon
        Me.txtIDNo.Location = New System.Drawing.Point(70, 96)
        Me.txtIDNo.Name = "txtIDNo"
        Me.txtIDNo.Size = New System.Drawing.Size(175, 21)
        Me.txtIDNo.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblName.Location = New System.Drawing.Point(6, 134)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(59, 13)
        Me.lblName.TabIndex = 1
        Me.lblName.Text = "Name"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.Gainsboro
        Me.lbl1.Location = New System.Drawing.Point(15, 100)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(50, 13)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "ID #"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.cmdSelectOption)
        Me.GroupBox2.Controls.Add(Me.cmdNew)
        Me.GroupBox2.Controls.Add(Me.cmbSelectOption)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(286, 78)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(11, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 16)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdSelectOption
        '
        Me.cmdSelectOption.BackColor = System.Drawing.Color.Silver
        Me.cmdSelectOption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSelectOption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectOption.ForeColor = System.Drawing.Color.Teal
        Me.cmdSelectOption.Location = New System.Drawing.Point(2, 8)
        Me.cmdSelectOption.Name = "cmdSelectOption"
        Me.cmdSelectOption.Size = New System.Drawing.Size(282, 29)
        Me.cmdSelectOption.TabIndex = 141
        Me.cmdSelectOption.Text = "[ Select Option ]"
        Me.cmdSelectOption.UseVisualStyleBackColor = False
        '
        'cmdNew
        '
        Me.cmdNew.BackColor = System.Drawing.Color.Silver
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNew.ForeColor = System.Drawing.Color.Teal
        Me.cmdNew.Location = New System.Drawing.Point(245, 44)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(19, 25)
        Me.cmdNew.TabIndex = 7
        Me.mytooltip.SetToolTip(Me.cmdNew, "Clear Fields")
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'cmbSelectOption
        '
        Me.cmbSelectOption.BackColor = System.Drawing.Color.LightGray
        Me.cmbSelectOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectOption.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectOption.ForeColor = System.Drawing.Color.Maroon
        Me.cmbSelectOption.FormattingEnabled = True
        Me.cmbSelectOption.Items.AddRange(New Object() {"Academic Status", "Aggregate Scheme", "Allergies", "Applicant Notice", "Blood Group", "Board Type", "Business", "City or Town", "Class Name", "District", "Email Message", "Email Subject", "Employee Type", "Fee Name", "Floor Type", "Grade Scheme", "Guardian", "Marital Status", "Marker Type", "Marks Exchange", "Maternal", "Nationality", "Paternal", "Personality", "Physical Status", "Profession", "Religion", "Remarks", "School Type", "Special Diet", "Student Attitude", "Student Conduct", "Subject", "Subject Interest", "Suburb", "Term Dates", "Wall Colour"})
        Me.cmbSelectOption.Location = New System.Drawing.Point(71, 44)
        Me.cmbSelectOption.Name = "cmbSelectOption"
        Me.cmbSelectOption.Size = New System.Drawing.Size(175, 24)
        Me.cmbSelectOption.Sorted = True
        Me.cmbSelectOption.TabIndex = 0
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.Silver
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(599, 464)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 26)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "C&reate"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdate.BackColor = System.Drawing.Color.Silver
        Me.cmdUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.Teal
        Me.cmdUpdate.Location = New System.Drawing.Point(674, 464)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(75, 26)
        Me.cmdUpdate.TabIndex = 1
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = False
        '
        'cmdFind
        '
        Me.cmdFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFind.BackColor = System.Drawing.Color.Silver
        Me.cmdFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFind.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFind.ForeColor = System.Drawing.Color.Teal
        Me.cmdFind.Location = New System.Drawing.Point(749, 464)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(75, 26)
        Me.cmdFind.TabIndex = 2
        Me.cmdFind.Text = "&Find"
        Me.cmdFind.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.Color.Silver
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(824, 464)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(75, 26)
        Me.cmdDelete.TabIndex = 3
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.Silver
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(899, 464)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 26)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdRefreshInfo
        '
        Me.cmdRefreshInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRefreshInfo.BackColor = System.Drawing.Color.Silver
        Me.cmdRefreshInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRefreshInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefreshInfo.ForeColor = System.Drawing.Color.Teal
        Me.cmdRefreshInfo.Location = New System.Drawing.Point(5, 464)
        Me.cmdRefreshInfo.Name = "cmdRefreshInfo"
        Me.cmdRefreshInfo.Size = New System.Drawing.Size(121, 26)
        Me.cmdRefreshInfo.TabIndex = 6
        Me.cmdRefreshInfo.Text = "Refresh Options &Info."
        Me.cmdRefreshInfo.UseVisualStyleBackColor = False
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(983, 496)
        Me.Controls.Add(Me.cmdRefreshInfo)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdFind)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options [School Centre]"
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.groupMore.ResumeLayout(False)
        Me.pixMore.ResumeLayout(False)
        Me.grpTermDates.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBoxN.ResumeLayout(False)
        Me.GroupBoxN.PerformLayout()
        Me.GroupBoxU.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.OptionDetails.ResumeLayout(False)
        Me.OptionDetails.PerformLayout()
        CType(Me.numRateB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRateA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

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
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents groupMore As System.Windows.Forms.GroupBox
    Friend WithEvents pixMore As System.Windows.Forms.Panel
    Friend WithEvents grpTermDates As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents dateNextTerm As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents dateMidTermStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmbNoWeeks As System.Windows.Forms.ComboBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents cmbHolidays As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents cmbMidTermDays As System.Windows.Forms.ComboBox
    Friend WithEvents dateTermEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateTermStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdLpVerify As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmbTermDays As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtTermDatesID As System.Windows.Forms.TextBox
    Friend WithEvents cmdLp As System.Windows.Forms.Button
    Friend WithEvents GroupBoxN As System.Windows.Forms.GroupBox
    Friend WithEvents cmdChooseFromList As System.Windows.Forms.Button
    Friend WithEvents chkCustomNotice As System.Windows.Forms.CheckBox
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents lblBodyC As System.Windows.Forms.Label
    Friend WithEvents lblHeadingC As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAN_Note As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAN_ID As System.Windows.Forms.TextBox
    Friend WithEvents lblBody As System.Windows.Forms.Label
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmdLU As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAN_Body As System.Windows.Forms.TextBox
    Friend WithEvents txtAN_Heading As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxU As System.Windows.Forms.GroupBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TimeC As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateC As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lbID As System.Windows.Forms.ListBox
    Friend WithEvents lbMembers As System.Windows.Forms.ListBox
    Friend WithEvents cmdMembers As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPostal As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupMaritalStatus As System.Windows.Forms.Button
    Friend WithEvents txtResidential As System.Windows.Forms.TextBox
    Friend WithEvents cmdLookupBusiness As System.Windows.Forms.Button
    Friend WithEvents cmdLookupProfession As System.Windows.Forms.Button
    Friend WithEvents cmbBusiness As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProfession As System.Windows.Forms.ComboBox
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents txtPlaceBusiness As System.Windows.Forms.TextBox
    Friend WithEvents txtPlaceWork As System.Windows.Forms.TextBox
    Friend WithEvents cmbMaritalStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdParent As System.Windows.Forms.Button
    Friend WithEvents OptionDetails As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOptionLookup As System.Windows.Forms.Button
    Friend WithEvents txtLabelB As System.Windows.Forms.TextBox
    Friend WithEvents cmdOpenBig As System.Windows.Forms.Button
    Friend WithEvents cmbAY As System.Windows.Forms.ComboBox
    Friend WithEvents lblEx1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLabelA As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents lblEx2 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents lblEx3 As System.Windows.Forms.Label
    Friend WithEvents TimeCreated As System.Windows.Forms.DateTimePicker
    Friend WithEvents numRateB As System.Windows.Forms.NumericUpDown
    Friend WithEvents dateCreated As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblEx4 As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents lblEx5 As System.Windows.Forms.Label
    Friend WithEvents cmdOptionInfo As System.Windows.Forms.Button
    Friend WithEvents numRateA As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAggregateScore As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents cmbAggregate As System.Windows.Forms.ComboBox
    Friend WithEvents txtMax As System.Windows.Forms.TextBox
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtIDNo As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdSelectOption As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmbSelectOption As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdFind As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdRefreshInfo As System.Windows.Forms.Button
    Friend WithEvents mytooltip As System.Windows.Forms.ToolTip
End Class
