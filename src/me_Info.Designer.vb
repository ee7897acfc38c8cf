Partial Class me_Info
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(me_Info))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Term")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Class", New System.Windows.Forms.TreeNode() {TreeNode1})
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("User")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("User Group", New System.Windows.Forms.TreeNode() {TreeNode3})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employee", New System.Windows.Forms.TreeNode() {TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Registration")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Student Fees")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enrollment", New System.Windows.Forms.TreeNode() {TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Terminal Result")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Student", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode8, TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aggregate Scheme")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Email Message")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Email Subject")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Saved Emails")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("School Type")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Marks Exchange")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Grade Scheme")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Applicant Notice")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("School", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18})
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Academic Status")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Allergies")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Blood Group")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Physical Status")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Special Diet")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Suburb")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Personality")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Religion")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("City or Town")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("District")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nationality")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Student", New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30})
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Business")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Marital Status")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Profession")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Board Type")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Wall Colour")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Floor Type")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Marker Type")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Class Name")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Class", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39})
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Subject")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fees")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fee Names", New System.Windows.Forms.TreeNode() {TreeNode42})
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Term", New System.Windows.Forms.TreeNode() {TreeNode41, TreeNode43})
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Guardian")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Paternal")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Maternal")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sponsor", New System.Windows.Forms.TreeNode() {TreeNode45, TreeNode46, TreeNode47})
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Subject Interest")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Student Conduct")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Student Attitude")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Remarks")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Student Result", New System.Windows.Forms.TreeNode() {TreeNode49, TreeNode50, TreeNode51, TreeNode52})
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Salary Item")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employee Type")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General", New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode40, TreeNode44, TreeNode48, TreeNode53, TreeNode54, TreeNode55})
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quick Settings")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Options", New System.Windows.Forms.TreeNode() {TreeNode56, TreeNode57})
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sub Accounts")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transactions")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Payroll")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Accounts", New System.Windows.Forms.TreeNode() {TreeNode59, TreeNode60, TreeNode61})
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Activity Log")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("School", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode5, TreeNode10, TreeNode58, TreeNode62, TreeNode63})
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.cmdFind = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.dgviewer = New System.Windows.Forms.DataGrid()
        Me.v11DataSet = New System.Data.DataSet()
        Me.v11Connection = New System.Data.OleDb.OleDbConnection()
        Me.v11Command = New System.Data.OleDb.OleDbCommand()
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.LovDataSet = New System.Data.DataSet()
        Me.LovConnection = New System.Data.OleDb.OleDbConnection()
        Me.LovCommand = New System.Data.OleDb.OleDbCommand()
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.cmbPosition = New System.Windows.Forms.ComboBox()
        Me.lblPosition = New System.Windows.Forms.Label()
        Me.rdLeftSchool = New System.Windows.Forms.RadioButton()
        Me.rdAllStudents = New System.Windows.Forms.RadioButton()
        Me.rdRegistered = New System.Windows.Forms.RadioButton()
        Me.lblAggregate = New System.Windows.Forms.Label()
        Me.cmbAggregate = New System.Windows.Forms.ComboBox()
        Me.lblNoStudent = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblSelectedCellText = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.myTreeView = New System.Windows.Forms.TreeView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox()
        Me.dateStartTerm = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbClass = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbTerm = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdLookupTerm = New System.Windows.Forms.Button()
        Me.cmbTermCode = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dateATo = New System.Windows.Forms.DateTimePicker()
        Me.dateAFrom = New System.Windows.Forms.DateTimePicker()
        Me.txtMotherID = New System.Windows.Forms.TextBox()
        Me.cmdLookupMaternal = New System.Windows.Forms.Button()
        Me.txtMaternal = New System.Windows.Forms.TextBox()
        Me.lblSponsor = New System.Windows.Forms.Label()
        Me.chkAYE = New System.Windows.Forms.CheckBox()
        Me.lblCoordinator = New System.Windows.Forms.Label()
        Me.lblTableType = New System.Windows.Forms.Label()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.dateTo = New System.Windows.Forms.DateTimePicker()
        Me.dateFrom = New System.Windows.Forms.DateTimePicker()
        Me.cmdExportToExcel = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.picEmployees = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbMonth = New System.Windows.Forms.ComboBox()
        Me.cmbYear = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSearch
        '
        Me.txtSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtSearch.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtSearch.Enabled = False
        Me.txtSearch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ForeColor = System.Drawing.Color.Teal
        Me.txtSearch.Location = New System.Drawing.Point(199, 4)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.ReadOnly = True
        Me.txtSearch.Size = New System.Drawing.Size(106, 21)
        Me.txtSearch.TabIndex = 0
        '
        'cmdFind
        '
        Me.cmdFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdFind.BackColor = System.Drawing.Color.Transparent
        Me.cmdFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFind.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFind.ForeColor = System.Drawing.Color.Teal
        Me.cmdFind.Location = New System.Drawing.Point(497, 5)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(48, 21)
        Me.cmdFind.TabIndex = 7
        Me.cmdFind.Text = "&Find"
        Me.cmdFind.UseVisualStyleBackColor = False
        Me.cmdFind.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.Silver
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(922, 2)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(57, 24)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'dgviewer
        '
        Me.dgviewer.AlternatingBackColor = System.Drawing.Color.LightGray
        Me.dgviewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgviewer.BackColor = System.Drawing.Color.Gainsboro
        Me.dgviewer.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.dgviewer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgviewer.CaptionBackColor = System.Drawing.Color.DarkGray
        Me.dgviewer.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.DataMember = ""
        Me.dgviewer.FlatMode = True
        Me.dgviewer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgviewer.ForeColor = System.Drawing.Color.Black
        Me.dgviewer.GridLineColor = System.Drawing.Color.DimGray
        Me.dgviewer.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgviewer.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dgviewer.HeaderForeColor = System.Drawing.Color.White
        Me.dgviewer.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.Location = New System.Drawing.Point(5, 12)
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgviewer.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgviewer.PreferredColumnWidth = 50
        Me.dgviewer.ReadOnly = True
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeaderWidth = 5
        Me.dgviewer.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgviewer.SelectionForeColor = System.Drawing.Color.White
        Me.dgviewer.Size = New System.Drawing.Size(772, 334)
        Me.dgviewer.TabIndex = 5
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
        'LovDataSet
        '
        Me.LovDataSet.DataSetName = "NewDataSet"
        '
        'LovCommand
        '
        Me.LovCommand.Connection = Me.LovConnection
        '
        'LovDataAdapter
        '
        Me.LovDataAdapter.DeleteCommand = Me.LovCommand
        Me.LovDataAdapter.InsertCommand = Me.LovCommand
        Me.LovDataAdapter.SelectCommand = Me.LovCommand
        Me.LovDataAdapter.UpdateCommand = Me.LovCommand
        '
        'cmbPosition
        '
        Me.cmbPosition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPosition.BackColor = System.Drawing.Color.DimGray
        Me.cmbPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPosition.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPosition.ForeColor = System.Drawing.Color.White
        Me.cmbPosition.FormattingEnabled = True
        Me.cmbPosition.Items.AddRange(New Object() {"", "1st", "2nd", "3rd", "4th", "5th", "6th", "7th", "8th", "9th", "10th", "11th", "12th", "13th", "14th", "15th", "16th", "17th", "18th", "19th", "20th", "21st", "22nd", "23rd", "24th", "25th", "26th", "27th", "28th", "29th", "30th", "31st", "32nd", "33rd", "34th", "35th", "36th", "37th", "38th", "39th", "40th", "41st", "42nd", "43rd", "44th", "45th", "46th", "47th", "48th", "49th", "50th", "51st", "52nd", "53rd", "54th", "55th", "56th", "57th", "58th", "59th", "60th", "61st", "62nd", "63rd", "64th", "65th", "66th", "67th", "68th", "69th", "70th", "71st", "72nd", "73rd", "74th", "75th", "76th", "77th", "78th", "79th", "80th", "81st", "82nd", "83rd", "84th", "85th", "86th", "87th", "88th", "89th", "90th", "91st", "92nd", "93rd", "94th", "95th", "96th", "97th", "98th", "99th", "100th"})
        Me.cmbPosition.Location = New System.Drawing.Point(716, 11)
        Me.cmbPosition.Name = "cmbPosition"
        Me.cmbPosition.Size = New System.Drawing.Size(61, 21)
        Me.cmbPosition.TabIndex = 8
        Me.cmbPosition.Visible = False
        '
        'lblPosition
        '
        Me.lblPosition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPosition.BackColor = System.Drawing.Color.DarkGray
        Me.lblPosition.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblPosition.ForeColor = System.Drawing.Color.Maroon
        Me.lblPosition.Location = New System.Drawing.Point(654, 15)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.Size = New System.Drawing.Size(65, 13)
        Me.lblPosition.TabIndex = 9
        Me.lblPosition.Text = "Position"
        Me.lblPosition.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPosition.Visible = False
        '
        'rdLeftSchool
        '
        Me.rdLeftSchool.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdLeftSchool.AutoSize = True
        Me.rdLeftSchool.BackColor = System.Drawing.Color.DarkGray
        Me.rdLeftSchool.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.rdLeftSchool.ForeColor = System.Drawing.Color.Maroon
        Me.rdLeftSchool.Location = New System.Drawing.Point(589, 14)
        Me.rdLeftSchool.Name = "rdLeftSchool"
        Me.rdLeftSchool.Size = New System.Drawing.Size(96, 15)
        Me.rdLeftSchool.TabIndex = 11
        Me.rdLeftSchool.Text = "Left the school"
        Me.rdLeftSchool.UseVisualStyleBackColor = False
        Me.rdLeftSchool.Visible = False
        '
        'rdAllStudents
        '
        Me.rdAllStudents.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdAllStudents.AutoSize = True
        Me.rdAllStudents.BackColor = System.Drawing.Color.DarkGray
        Me.rdAllStudents.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.rdAllStudents.ForeColor = System.Drawing.Color.Maroon
        Me.rdAllStudents.Location = New System.Drawing.Point(693, 14)
        Me.rdAllStudents.Name = "rdAllStudents"
        Me.rdAllStudents.Size = New System.Drawing.Size(83, 15)
        Me.rdAllStudents.TabIndex = 12
        Me.rdAllStudents.Text = "All Students"
        Me.rdAllStudents.UseVisualStyleBackColor = False
        Me.rdAllStudents.Visible = False
        '
        'rdRegistered
        '
        Me.rdRegistered.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdRegistered.AutoSize = True
        Me.rdRegistered.BackColor = System.Drawing.Color.DarkGray
        Me.rdRegistered.Checked = True
        Me.rdRegistered.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.rdRegistered.ForeColor = System.Drawing.Color.Maroon
        Me.rdRegistered.Location = New System.Drawing.Point(504, 14)
        Me.rdRegistered.Name = "rdRegistered"
        Me.rdRegistered.Size = New System.Drawing.Size(77, 15)
        Me.rdRegistered.TabIndex = 13
        Me.rdRegistered.TabStop = True
        Me.rdRegistered.Text = "Registered"
        Me.rdRegistered.UseVisualStyleBackColor = False
        Me.rdRegistered.Visible = False
        '
        'lblAggregate
        '
        Me.lblAggregate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAggregate.BackColor = System.Drawing.Color.DarkGray
        Me.lblAggregate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblAggregate.ForeColor = System.Drawing.Color.Maroon
        Me.lblAggregate.Location = New System.Drawing.Point(528, 15)
        Me.lblAggregate.Name = "lblAggregate"
        Me.lblAggregate.Size = New System.Drawing.Size(71, 13)
        Me.lblAggregate.TabIndex = 15
        Me.lblAggregate.Text = "Aggregate"
        Me.lblAggregate.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblAggregate.Visible = False
        '
        'cmbAggregate
        '
        Me.cmbAggregate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAggregate.BackColor = System.Drawing.Color.DimGray
        Me.cmbAggregate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAggregate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAggregate.ForeColor = System.Drawing.Color.White
        Me.cmbAggregate.FormattingEnabled = True
        Me.cmbAggregate.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54"})
        Me.cmbAggregate.Location = New System.Drawing.Point(596, 11)
        Me.cmbAggregate.Name = "cmbAggregate"
        Me.cmbAggregate.Size = New System.Drawing.Size(55, 21)
        Me.cmbAggregate.TabIndex = 14
        Me.cmbAggregate.Visible = False
        '
        'lblNoStudent
        '
        Me.lblNoStudent.AutoSize = True
        Me.lblNoStudent.BackColor = System.Drawing.Color.Transparent
        Me.lblNoStudent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoStudent.ForeColor = System.Drawing.Color.White
        Me.lblNoStudent.Location = New System.Drawing.Point(311, 8)
        Me.lblNoStudent.Name = "lblNoStudent"
        Me.lblNoStudent.Size = New System.Drawing.Size(53, 13)
        Me.lblNoStudent.TabIndex = 16
        Me.lblNoStudent.Text = "Records"
        Me.lblNoStudent.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblSelectedCellText)
        Me.GroupBox2.Controls.Add(Me.lblPosition)
        Me.GroupBox2.Controls.Add(Me.cmbPosition)
        Me.GroupBox2.Controls.Add(Me.lblAggregate)
        Me.GroupBox2.Controls.Add(Me.cmbAggregate)
        Me.GroupBox2.Controls.Add(Me.rdRegistered)
        Me.GroupBox2.Controls.Add(Me.rdAllStudents)
        Me.GroupBox2.Controls.Add(Me.rdLeftSchool)
        Me.GroupBox2.Controls.Add(Me.dgviewer)
        Me.GroupBox2.Location = New System.Drawing.Point(204, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(782, 368)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        '
        'lblSelectedCellText
        '
        Me.lblSelectedCellText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedCellText.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblSelectedCellText.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblSelectedCellText.ForeColor = System.Drawing.Color.Maroon
        Me.lblSelectedCellText.Location = New System.Drawing.Point(5, 349)
        Me.lblSelectedCellText.Name = "lblSelectedCellText"
        Me.lblSelectedCellText.Size = New System.Drawing.Size(772, 13)
        Me.lblSelectedCellText.TabIndex = 43
        Me.lblSelectedCellText.Text = "Selected Cell :: "
        Me.lblSelectedCellText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.myTreeView)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 111)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(193, 368)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(4, 349)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 13)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = ":: Selected Cell :: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 18)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Information"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'myTreeView
        '
        Me.myTreeView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myTreeView.BackColor = System.Drawing.Color.Gainsboro
        Me.myTreeView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myTreeView.CheckBoxes = True
        Me.myTreeView.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myTreeView.ForeColor = System.Drawing.Color.Maroon
        Me.myTreeView.LineColor = System.Drawing.Color.Navy
        Me.myTreeView.Location = New System.Drawing.Point(3, 29)
        Me.myTreeView.Name = "myTreeView"
        TreeNode1.Name = "nodeTerm"
        TreeNode1.Text = "Term"
        TreeNode2.Name = "nodeClass"
        TreeNode2.Text = "Class"
        TreeNode3.Name = "nodeUser"
        TreeNode3.Text = "User"
        TreeNode4.Name = "nodeUserGroup"
        TreeNode4.Text = "User Group"
        TreeNode5.Name = "nodeEmployee"
        TreeNode5.Text = "Employee"
        TreeNode6.Name = "nodeRegistration"
        TreeNode6.Text = "Registration"
        TreeNode7.Name = "nodeStudentFees"
        TreeNode7.Text = "Student Fees"
        TreeNode8.Name = "nodeEnrollment"
        TreeNode8.Text = "Enrollment"
        TreeNode9.Name = "nodeTerminalResult"
        TreeNode9.Text = "Terminal Result"
        TreeNode10.Name = "nodeStudent"
        TreeNode10.Text = "Student"
        TreeNode11.Name = "nodeAggregateScheme"
        TreeNode11.Text = "Aggregate Scheme"
        TreeNode12.Name = "nodeEmailMessage"
        TreeNode12.Text = "Email Message"
        TreeNode13.Name = "nodeEmailSubject"
        TreeNode13.Text = "Email Subject"
        TreeNode14.Name = "nodeSavedEmails"
        TreeNode14.Text = "Saved Emails"
        TreeNode15.Name = "nodeSchoolType"
        TreeNode15.Text = "School Type"
        TreeNode16.Name = "nodeMarksExchange"
        TreeNode16.Text = "Marks Exchange"
        TreeNode17.Name = "nodeGradeScheme"
        TreeNode17.Text = "Grade Scheme"
        TreeNode18.Name = "nodeApplicantNotice"
        TreeNode18.Text = "Applicant Notice"
        TreeNode19.Name = "nodeSchool"
        TreeNode19.Text = "School"
        TreeNode20.Name = "nodeAcademicStatus"
        TreeNode20.Text = "Academic Status"
        TreeNode21.Name = "nodeAllergies"
        TreeNode21.Text = "Allergies"
        TreeNode22.Name = "nodeBloodGroup"
        TreeNode22.Text = "Blood Group"
        TreeNode23.Name = "nodePhysicalStatus"
        TreeNode23.Text = "Physical Status"
        TreeNode24.Name = "nodeSpecialDiet"
        TreeNode24.Text = "Special Diet"
        TreeNode25.Name = "nodeSuburb"
        TreeNode25.Text = "Suburb"
        TreeNode26.Name = "nodePersonality"
        TreeNode26.Text = "Personality"
        TreeNode27.Name = "nodeReligion"
        TreeNode27.Text = "Religion"
        TreeNode28.Name = "nodeCityTown"
        TreeNode28.Text = "City or Town"
        TreeNode29.Name = "nodeDistrict"
        TreeNode29.Text = "District"
        TreeNode30.Name = "nodeNationality"
        TreeNode30.Text = "Nationality"
        TreeNode31.Name = "nodeStudent"
        TreeNode31.Text = "Student"
        TreeNode32.Name = "nodeBusiness"
        TreeNode32.Text = "Business"
        TreeNode33.Name = "nodeMaritalStatus"
        TreeNode33.Text = "Marital Status"
        TreeNode34.Name = "nodeProfession"
        TreeNode34.Text = "Profession"
        TreeNode35.Name = "nodeBoardType"
        TreeNode35.Text = "Board Type"
        TreeNode36.Name = "nodeWallColour"
        TreeNode36.Text = "Wall Colour"
        TreeNode37.Name = "nodeFloorType"
        TreeNode37.Text = "Floor Type"
        TreeNode38.Name = "nodeMarkerType"
        TreeNode38.Text = "Marker Type"
        TreeNode39.Name = "nodeClassName"
        TreeNode39.Text = "Class Name"
        TreeNode40.Name = "nodeClass"
        TreeNode40.Text = "Class"
        TreeNode41.Name = "nodeSubject"
        TreeNode41.Text = "Subject"
        TreeNode42.Name = "nodeFees"
        TreeNode42.Text = "Fees"
        TreeNode43.Name = "nodeFeeName"
        TreeNode43.Text = "Fee Names"
        TreeNode44.Name = "nodeTerm"
        TreeNode44.Text = "Term"
        TreeNode45.Name = "nodeGuardian"
        TreeNode45.Text = "Guardian"
        TreeNode46.Name = "nodePaternal"
        TreeNode46.Text = "Paternal"
        TreeNode47.Name = "nodeMaternal"
        TreeNode47.Text = "Maternal"
        TreeNode48.Name = "nodeSponsor"
        TreeNode48.Text = "Sponsor"
        TreeNode49.Name = "nodeSubjectInterest"
        TreeNode49.Text = "Subject Interest"
        TreeNode50.Name = "nodeStudentConduct"
        TreeNode50.Text = "Student Conduct"
        TreeNode51.Name = "nodeStudentAttitude"
        TreeNode51.Text = "Student Attitude"
        TreeNode52.Name = "nodeRemarks"
        TreeNode52.Text = "Remarks"
        TreeNode53.Name = "nodeStudentResult"
        TreeNode53.Text = "Student Result"
        TreeNode54.Name = "nodeSalaryItem"
        TreeNode54.Text = "Salary Item"
        TreeNode55.Name = "nodeEmployeeType"
        TreeNode55.Text = "Employee Type"
        TreeNode56.Name = "nodeGeneral"
        TreeNode56.Text = "General"
        TreeNode57.Name = "nodeQuickSettings"
        TreeNode57.Text = "Quick Settings"
        TreeNode58.Name = "nodeOptions"
        TreeNode58.Text = "Options"
        TreeNode59.Name = "nodeSubAccount"
        TreeNode59.Text = "Sub Accounts"
        TreeNode60.Name = "nodeTransactions"
        TreeNode60.Text = "Transactions"
        TreeNode61.Name = "nodePayroll"
        TreeNode61.Text = "Payroll"
        TreeNode62.Name = "noteAccounts"
        TreeNode62.Text = "Accounts"
        TreeNode63.Name = "nodeActivityLog"
        TreeNode63.Text = "Activity Log"
        TreeNode64.Name = "nodeRoot"
        TreeNode64.Text = "School"
        Me.myTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode64})
        Me.myTreeView.Size = New System.Drawing.Size(186, 318)
        Me.myTreeView.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 18)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Year [AY]"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Enabled = False
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(66, 21)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(92, 21)
        Me.cmbAcademicYear.TabIndex = 35
        '
        'dateStartTerm
        '
        Me.dateStartTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateStartTerm.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateStartTerm.CustomFormat = "dd/MM/yyyy"
        Me.dateStartTerm.Enabled = False
        Me.dateStartTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateStartTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateStartTerm.Location = New System.Drawing.Point(269, 21)
        Me.dateStartTerm.Name = "dateStartTerm"
        Me.dateStartTerm.Size = New System.Drawing.Size(96, 21)
        Me.dateStartTerm.TabIndex = 34
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(267, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 18)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "This term begins"
        '
        'cmbClass
        '
        Me.cmbClass.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbClass.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(191, 57)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(174, 21)
        Me.cmbClass.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(190, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 18)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Term"
        '
        'cmbTerm
        '
        Me.cmbTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbTerm.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 13
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(191, 21)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(76, 21)
        Me.cmbTerm.TabIndex = 30
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(190, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 18)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Class"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(24, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 18)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Term"
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Location = New System.Drawing.Point(159, 57)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(24, 21)
        Me.cmdLookupTerm.TabIndex = 27
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'cmbTermCode
        '
        Me.cmbTermCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(66, 57)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(92, 21)
        Me.cmbTermCode.TabIndex = 26
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(186, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "To"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(171, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 12)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "From"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dateATo
        '
        Me.dateATo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateATo.CalendarFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateATo.CustomFormat = "dd-MMM-yy"
        Me.dateATo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateATo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateATo.Location = New System.Drawing.Point(207, 76)
        Me.dateATo.Name = "dateATo"
        Me.dateATo.Size = New System.Drawing.Size(95, 21)
        Me.dateATo.TabIndex = 45
        '
        'dateAFrom
        '
        Me.dateAFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateAFrom.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateAFrom.CustomFormat = "dd-MMM-yy"
        Me.dateAFrom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateAFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateAFrom.Location = New System.Drawing.Point(207, 52)
        Me.dateAFrom.Name = "dateAFrom"
        Me.dateAFrom.Size = New System.Drawing.Size(95, 21)
        Me.dateAFrom.TabIndex = 44
        '
        'txtMotherID
        '
        Me.txtMotherID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMotherID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMotherID.ForeColor = System.Drawing.Color.Teal
        Me.txtMotherID.Location = New System.Drawing.Point(207, 8)
        Me.txtMotherID.Name = "txtMotherID"
        Me.txtMotherID.ReadOnly = True
        Me.txtMotherID.Size = New System.Drawing.Size(44, 21)
        Me.txtMotherID.TabIndex = 43
        '
        'cmdLookupMaternal
        '
        Me.cmdLookupMaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupMaternal.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupMaternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupMaternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupMaternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupMaternal.Location = New System.Drawing.Point(377, 10)
        Me.cmdLookupMaternal.Name = "cmdLookupMaternal"
        Me.cmdLookupMaternal.Size = New System.Drawing.Size(24, 16)
        Me.cmdLookupMaternal.TabIndex = 41
        Me.cmdLookupMaternal.UseVisualStyleBackColor = False
        '
        'txtMaternal
        '
        Me.txtMaternal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMaternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaternal.ForeColor = System.Drawing.Color.Teal
        Me.txtMaternal.Location = New System.Drawing.Point(252, 8)
        Me.txtMaternal.Name = "txtMaternal"
        Me.txtMaternal.ReadOnly = True
        Me.txtMaternal.Size = New System.Drawing.Size(151, 21)
        Me.txtMaternal.TabIndex = 40
        '
        'lblSponsor
        '
        Me.lblSponsor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSponsor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSponsor.ForeColor = System.Drawing.Color.MintCream
        Me.lblSponsor.Location = New System.Drawing.Point(141, 8)
        Me.lblSponsor.Name = "lblSponsor"
        Me.lblSponsor.Size = New System.Drawing.Size(62, 20)
        Me.lblSponsor.TabIndex = 42
        Me.lblSponsor.Text = "Sponsor"
        Me.lblSponsor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tooltip.SetToolTip(Me.lblSponsor, "Click to toggle between Father, Mother and Guardian to search for")
        '
        'chkAYE
        '
        Me.chkAYE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAYE.AutoSize = True
        Me.chkAYE.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAYE.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAYE.ForeColor = System.Drawing.Color.White
        Me.chkAYE.Location = New System.Drawing.Point(32, 0)
        Me.chkAYE.Name = "chkAYE"
        Me.chkAYE.Size = New System.Drawing.Size(127, 22)
        Me.chkAYE.TabIndex = 39
        Me.chkAYE.Text = "School Enrollment"
        Me.chkAYE.UseVisualStyleBackColor = True
        '
        'lblCoordinator
        '
        Me.lblCoordinator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCoordinator.BackColor = System.Drawing.Color.Transparent
        Me.lblCoordinator.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoordinator.ForeColor = System.Drawing.Color.White
        Me.lblCoordinator.Location = New System.Drawing.Point(226, 41)
        Me.lblCoordinator.Name = "lblCoordinator"
        Me.lblCoordinator.Size = New System.Drawing.Size(141, 13)
        Me.lblCoordinator.TabIndex = 17
        Me.lblCoordinator.Text = "Coordinator"
        Me.lblCoordinator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCoordinator.Visible = False
        '
        'lblTableType
        '
        Me.lblTableType.BackColor = System.Drawing.Color.Transparent
        Me.lblTableType.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTableType.ForeColor = System.Drawing.SystemColors.Info
        Me.lblTableType.Location = New System.Drawing.Point(82, 30)
        Me.lblTableType.Name = "lblTableType"
        Me.lblTableType.Size = New System.Drawing.Size(107, 67)
        Me.lblTableType.TabIndex = 38
        Me.lblTableType.Text = "Information Type"
        '
        'lblSearch
        '
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.ForeColor = System.Drawing.Color.White
        Me.lblSearch.Location = New System.Drawing.Point(115, 8)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(73, 15)
        Me.lblSearch.TabIndex = 38
        Me.lblSearch.Text = "SEARCH"
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dateTo
        '
        Me.dateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateTo.CalendarFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTo.CustomFormat = "dd-MMM-yy"
        Me.dateTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTo.Location = New System.Drawing.Point(308, 76)
        Me.dateTo.Name = "dateTo"
        Me.dateTo.Size = New System.Drawing.Size(95, 21)
        Me.dateTo.TabIndex = 42
        '
        'dateFrom
        '
        Me.dateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateFrom.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateFrom.CustomFormat = "dd-MMM-yy"
        Me.dateFrom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFrom.Location = New System.Drawing.Point(308, 52)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Size = New System.Drawing.Size(95, 21)
        Me.dateFrom.TabIndex = 41
        '
        'cmdExportToExcel
        '
        Me.cmdExportToExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExportToExcel.BackColor = System.Drawing.Color.Silver
        Me.cmdExportToExcel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExportToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExportToExcel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportToExcel.ForeColor = System.Drawing.Color.Teal
        Me.cmdExportToExcel.Location = New System.Drawing.Point(816, 2)
        Me.cmdExportToExcel.Name = "cmdExportToExcel"
        Me.cmdExportToExcel.Size = New System.Drawing.Size(102, 24)
        Me.cmdExportToExcel.TabIndex = 43
        Me.cmdExportToExcel.Text = "E&xport to Excel"
        Me.cmdExportToExcel.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'picEmployees
        '
        Me.picEmployees.BackColor = System.Drawing.Color.White
        Me.picEmployees.Image = CType(resources.GetObject("picEmployees.Image"), System.Drawing.Image)
        Me.picEmployees.Location = New System.Drawing.Point(9, 30)
        Me.picEmployees.Name = "picEmployees"
        Me.picEmployees.Size = New System.Drawing.Size(67, 66)
        Me.picEmployees.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEmployees.TabIndex = 48
        Me.picEmployees.TabStop = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(30, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 179
        Me.Label11.Text = "Year"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(224, 81)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 16)
        Me.Label12.TabIndex = 178
        Me.Label12.Text = "Month"
        '
        'cmbMonth
        '
        Me.cmbMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbMonth.ForeColor = System.Drawing.Color.Teal
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"", "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cmbMonth.Location = New System.Drawing.Point(269, 78)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(96, 21)
        Me.cmbMonth.TabIndex = 176
        '
        'cmbYear
        '
        Me.cmbYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYear.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbYear.ForeColor = System.Drawing.Color.Teal
        Me.cmbYear.FormattingEnabled = True
        Me.cmbYear.Items.AddRange(New Object() {"", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cmbYear.Location = New System.Drawing.Point(66, 79)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(92, 21)
        Me.cmbYear.TabIndex = 177
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(206, 37)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 12)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "Admission"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(307, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 12)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Created/Updated"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.SlateGray
        Me.Panel1.Controls.Add(Me.chkAYE)
        Me.Panel1.Controls.Add(Me.lblCoordinator)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbAcademicYear)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.dateStartTerm)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cmbMonth)
        Me.Panel1.Controls.Add(Me.cmbClass)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmbYear)
        Me.Panel1.Controls.Add(Me.cmbTerm)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmdLookupTerm)
        Me.Panel1.Controls.Add(Me.cmbTermCode)
        Me.Panel1.Location = New System.Drawing.Point(616, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(370, 103)
        Me.Panel1.TabIndex = 49
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SlateGray
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.cmdLookupMaternal)
        Me.Panel2.Controls.Add(Me.txtMotherID)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.txtMaternal)
        Me.Panel2.Controls.Add(Me.dateTo)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lblSponsor)
        Me.Panel2.Controls.Add(Me.dateFrom)
        Me.Panel2.Controls.Add(Me.dateATo)
        Me.Panel2.Controls.Add(Me.dateAFrom)
        Me.Panel2.Location = New System.Drawing.Point(204, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(408, 103)
        Me.Panel2.TabIndex = 51
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SlateGray
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.picEmployees)
        Me.Panel3.Controls.Add(Me.lblTableType)
        Me.Panel3.Location = New System.Drawing.Point(5, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(193, 103)
        Me.Panel3.TabIndex = 52
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.SlateGray
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.lblSearch)
        Me.Panel4.Controls.Add(Me.lblNoStudent)
        Me.Panel4.Controls.Add(Me.txtSearch)
        Me.Panel4.Controls.Add(Me.cmdClose)
        Me.Panel4.Controls.Add(Me.cmdExportToExcel)
        Me.Panel4.Controls.Add(Me.cmdFind)
        Me.Panel4.Location = New System.Drawing.Point(5, 483)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(981, 28)
        Me.Panel4.TabIndex = 53
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Location = New System.Drawing.Point(5, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(105, 20)
        Me.Label40.TabIndex = 177
        Me.Label40.Text = "DATA CENTER"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        '
        'me_Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(992, 514)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "me_Info"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.picEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
