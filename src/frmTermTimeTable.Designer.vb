Partial Class frmTermTimeTable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTermTimeTable))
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabTimeTableEntries = New System.Windows.Forms.TabPage
        Me.dgviewer = New System.Windows.Forms.DataGrid
        Me.tabClassTermSubjects = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdLookupS7 = New System.Windows.Forms.Button
        Me.cmdLookupS8 = New System.Windows.Forms.Button
        Me.chk12 = New System.Windows.Forms.CheckBox
        Me.chk11 = New System.Windows.Forms.CheckBox
        Me.chk10 = New System.Windows.Forms.CheckBox
        Me.chk9 = New System.Windows.Forms.CheckBox
        Me.chk8 = New System.Windows.Forms.CheckBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.chk7 = New System.Windows.Forms.CheckBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.cmbS12 = New System.Windows.Forms.ComboBox
        Me.cmbS11 = New System.Windows.Forms.ComboBox
        Me.cmbS10 = New System.Windows.Forms.ComboBox
        Me.cmbS9 = New System.Windows.Forms.ComboBox
        Me.cmdLookupS12 = New System.Windows.Forms.Button
        Me.txtS7 = New System.Windows.Forms.TextBox
        Me.cmdLookupS11 = New System.Windows.Forms.Button
        Me.cmbS8 = New System.Windows.Forms.ComboBox
        Me.cmdLookupS10 = New System.Windows.Forms.Button
        Me.txtS8 = New System.Windows.Forms.TextBox
        Me.cmdLookupS9 = New System.Windows.Forms.Button
        Me.cmbS7 = New System.Windows.Forms.ComboBox
        Me.txtS9 = New System.Windows.Forms.TextBox
        Me.txtS10 = New System.Windows.Forms.TextBox
        Me.txtS11 = New System.Windows.Forms.TextBox
        Me.txtS12 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.chk6 = New System.Windows.Forms.CheckBox
        Me.chk5 = New System.Windows.Forms.CheckBox
        Me.chk4 = New System.Windows.Forms.CheckBox
        Me.chk3 = New System.Windows.Forms.CheckBox
        Me.chk2 = New System.Windows.Forms.CheckBox
        Me.chk1 = New System.Windows.Forms.CheckBox
        Me.cmdLookupS1 = New System.Windows.Forms.Button
        Me.cmdLookupS6 = New System.Windows.Forms.Button
        Me.cmdLookupS5 = New System.Windows.Forms.Button
        Me.txtS1 = New System.Windows.Forms.TextBox
        Me.cmdLookupS4 = New System.Windows.Forms.Button
        Me.cmbS1 = New System.Windows.Forms.ComboBox
        Me.cmdLookupS3 = New System.Windows.Forms.Button
        Me.cmbS2 = New System.Windows.Forms.ComboBox
        Me.cmdLookupS2 = New System.Windows.Forms.Button
        Me.cmbS3 = New System.Windows.Forms.ComboBox
        Me.cmbS4 = New System.Windows.Forms.ComboBox
        Me.cmbS5 = New System.Windows.Forms.ComboBox
        Me.cmbS6 = New System.Windows.Forms.ComboBox
        Me.txtS6 = New System.Windows.Forms.TextBox
        Me.txtS5 = New System.Windows.Forms.TextBox
        Me.txtS4 = New System.Windows.Forms.TextBox
        Me.txtS3 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtS2 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label83 = New System.Windows.Forms.Label
        Me.cmbNoSubjects = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtS_1 = New System.Windows.Forms.Label
        Me.txtClassTeacherID = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.cmbTeacherType = New System.Windows.Forms.ComboBox
        Me.cmdUserLov = New System.Windows.Forms.Button
        Me.cmbClassMaster = New System.Windows.Forms.ComboBox
        Me.cmdLookupS_1 = New System.Windows.Forms.Button
        Me.cmbS_1 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbTimePeriod = New System.Windows.Forms.ComboBox
        Me.cmbOrder = New System.Windows.Forms.ComboBox
        Me.cmbDay = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmdTp = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbAlias = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtStudentCordinator = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.dateStartTerm = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdLookupTerm = New System.Windows.Forms.Button
        Me.cmbTermCode = New System.Windows.Forms.ComboBox
        Me.panel_DuplicateTerm = New System.Windows.Forms.Panel
        Me.cmdAddCurrentStructure = New System.Windows.Forms.Button
        Me.cmdDup = New System.Windows.Forms.Button
        Me.cmbTCD = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkDuplicate = New System.Windows.Forms.CheckBox
        Me.cmdUpdateOrder = New System.Windows.Forms.Button
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabTimeTableEntries.SuspendLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClassTermSubjects.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panel_DuplicateTerm.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.DarkGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Maroon
        Me.cmdClose.Location = New System.Drawing.Point(810, 482)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(62, 26)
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
        Me.Label1.Size = New System.Drawing.Size(302, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Term Time Table Management"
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
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.TabControl1)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(9, 10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(863, 465)
        Me.Panel4.TabIndex = 102
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabTimeTableEntries)
        Me.TabControl1.Controls.Add(Me.tabClassTermSubjects)
        Me.TabControl1.Location = New System.Drawing.Point(208, 95)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(645, 362)
        Me.TabControl1.TabIndex = 132
        '
        'tabTimeTableEntries
        '
        Me.tabTimeTableEntries.Controls.Add(Me.dgviewer)
        Me.tabTimeTableEntries.Location = New System.Drawing.Point(4, 25)
        Me.tabTimeTableEntries.Name = "tabTimeTableEntries"
        Me.tabTimeTableEntries.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTimeTableEntries.Size = New System.Drawing.Size(637, 333)
        Me.tabTimeTableEntries.TabIndex = 0
        Me.tabTimeTableEntries.Text = "Time Table Entries"
        Me.tabTimeTableEntries.UseVisualStyleBackColor = True
        '
        'dgviewer
        '
        Me.dgviewer.AlternatingBackColor = System.Drawing.Color.LightGray
        Me.dgviewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgviewer.BackColor = System.Drawing.Color.Gainsboro
        Me.dgviewer.BackgroundColor = System.Drawing.Color.LightGray
        Me.dgviewer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgviewer.CaptionBackColor = System.Drawing.Color.Purple
        Me.dgviewer.CaptionForeColor = System.Drawing.Color.MintCream
        Me.dgviewer.CaptionText = "Time Table Structure"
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
        Me.dgviewer.Location = New System.Drawing.Point(6, 6)
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgviewer.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgviewer.PreferredColumnWidth = 50
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeaderWidth = 5
        Me.dgviewer.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgviewer.SelectionForeColor = System.Drawing.Color.White
        Me.dgviewer.Size = New System.Drawing.Size(625, 324)
        Me.dgviewer.TabIndex = 118
        '
        'tabClassTermSubjects
        '
        Me.tabClassTermSubjects.Controls.Add(Me.Panel3)
        Me.tabClassTermSubjects.Controls.Add(Me.Label84)
        Me.tabClassTermSubjects.Controls.Add(Me.Panel14)
        Me.tabClassTermSubjects.Controls.Add(Me.Label82)
        Me.tabClassTermSubjects.Controls.Add(Me.Panel13)
        Me.tabClassTermSubjects.Location = New System.Drawing.Point(4, 25)
        Me.tabClassTermSubjects.Name = "tabClassTermSubjects"
        Me.tabClassTermSubjects.Padding = New System.Windows.Forms.Padding(3)
        Me.tabClassTermSubjects.Size = New System.Drawing.Size(637, 333)
        Me.tabClassTermSubjects.TabIndex = 1
        Me.tabClassTermSubjects.Text = "Class Term Subjects"
        Me.tabClassTermSubjects.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.cmdLookupS7)
        Me.Panel3.Controls.Add(Me.cmdLookupS8)
        Me.Panel3.Controls.Add(Me.chk12)
        Me.Panel3.Controls.Add(Me.chk11)
        Me.Panel3.Controls.Add(Me.chk10)
        Me.Panel3.Controls.Add(Me.chk9)
        Me.Panel3.Controls.Add(Me.chk8)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.chk7)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.Label64)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.cmbS12)
        Me.Panel3.Controls.Add(Me.cmbS11)
        Me.Panel3.Controls.Add(Me.cmbS10)
        Me.Panel3.Controls.Add(Me.cmbS9)
        Me.Panel3.Controls.Add(Me.cmdLookupS12)
        Me.Panel3.Controls.Add(Me.txtS7)
        Me.Panel3.Controls.Add(Me.cmdLookupS11)
        Me.Panel3.Controls.Add(Me.cmbS8)
        Me.Panel3.Controls.Add(Me.cmdLookupS10)
        Me.Panel3.Controls.Add(Me.txtS8)
        Me.Panel3.Controls.Add(Me.cmdLookupS9)
        Me.Panel3.Controls.Add(Me.cmbS7)
        Me.Panel3.Controls.Add(Me.txtS9)
        Me.Panel3.Controls.Add(Me.txtS10)
        Me.Panel3.Controls.Add(Me.txtS11)
        Me.Panel3.Controls.Add(Me.txtS12)
        Me.Panel3.Location = New System.Drawing.Point(313, 92)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(318, 238)
        Me.Panel3.TabIndex = 60
        '
        'cmdLookupS7
        '
        Me.cmdLookupS7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS7.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS7.Location = New System.Drawing.Point(264, 33)
        Me.cmdLookupS7.Name = "cmdLookupS7"
        Me.cmdLookupS7.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS7.TabIndex = 13
        Me.cmdLookupS7.Text = "<-"
        Me.cmdLookupS7.UseVisualStyleBackColor = False
        '
        'cmdLookupS8
        '
        Me.cmdLookupS8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS8.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS8.Location = New System.Drawing.Point(264, 64)
        Me.cmdLookupS8.Name = "cmdLookupS8"
        Me.cmdLookupS8.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS8.TabIndex = 15
        Me.cmdLookupS8.Text = "<-"
        Me.cmdLookupS8.UseVisualStyleBackColor = False
        '
        'chk12
        '
        Me.chk12.AutoSize = True
        Me.chk12.Enabled = False
        Me.chk12.Location = New System.Drawing.Point(288, 190)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(15, 14)
        Me.chk12.TabIndex = 59
        Me.chk12.UseVisualStyleBackColor = True
        '
        'chk11
        '
        Me.chk11.AutoSize = True
        Me.chk11.Enabled = False
        Me.chk11.Location = New System.Drawing.Point(288, 159)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(15, 14)
        Me.chk11.TabIndex = 58
        Me.chk11.UseVisualStyleBackColor = True
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.Enabled = False
        Me.chk10.Location = New System.Drawing.Point(288, 128)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(15, 14)
        Me.chk10.TabIndex = 57
        Me.chk10.UseVisualStyleBackColor = True
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.Enabled = False
        Me.chk9.Location = New System.Drawing.Point(288, 97)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(15, 14)
        Me.chk9.TabIndex = 56
        Me.chk9.UseVisualStyleBackColor = True
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.Enabled = False
        Me.chk8.Location = New System.Drawing.Point(288, 66)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(15, 14)
        Me.chk8.TabIndex = 55
        Me.chk8.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(13, 34)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 16)
        Me.Label58.TabIndex = 29
        Me.Label58.Text = "7"
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.Enabled = False
        Me.chk7.Location = New System.Drawing.Point(288, 35)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(15, 14)
        Me.chk7.TabIndex = 54
        Me.chk7.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(7, 127)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(22, 16)
        Me.Label57.TabIndex = 30
        Me.Label57.Text = "10"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(13, 96)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(15, 16)
        Me.Label56.TabIndex = 31
        Me.Label56.Text = "9"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(13, 65)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(15, 16)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "8"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(7, 158)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 16)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "11"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(7, 189)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 16)
        Me.Label63.TabIndex = 34
        Me.Label63.Text = "12"
        '
        'cmbS12
        '
        Me.cmbS12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS12.Enabled = False
        Me.cmbS12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS12.FormattingEnabled = True
        Me.cmbS12.Location = New System.Drawing.Point(29, 187)
        Me.cmbS12.Name = "cmbS12"
        Me.cmbS12.Size = New System.Drawing.Size(56, 21)
        Me.cmbS12.TabIndex = 22
        '
        'cmbS11
        '
        Me.cmbS11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS11.Enabled = False
        Me.cmbS11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS11.FormattingEnabled = True
        Me.cmbS11.Location = New System.Drawing.Point(29, 156)
        Me.cmbS11.Name = "cmbS11"
        Me.cmbS11.Size = New System.Drawing.Size(56, 21)
        Me.cmbS11.TabIndex = 20
        '
        'cmbS10
        '
        Me.cmbS10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS10.Enabled = False
        Me.cmbS10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS10.FormattingEnabled = True
        Me.cmbS10.Location = New System.Drawing.Point(29, 125)
        Me.cmbS10.Name = "cmbS10"
        Me.cmbS10.Size = New System.Drawing.Size(56, 21)
        Me.cmbS10.TabIndex = 18
        '
        'cmbS9
        '
        Me.cmbS9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS9.Enabled = False
        Me.cmbS9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS9.FormattingEnabled = True
        Me.cmbS9.Location = New System.Drawing.Point(29, 94)
        Me.cmbS9.Name = "cmbS9"
        Me.cmbS9.Size = New System.Drawing.Size(56, 21)
        Me.cmbS9.TabIndex = 16
        '
        'cmdLookupS12
        '
        Me.cmdLookupS12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS12.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS12.Location = New System.Drawing.Point(264, 188)
        Me.cmdLookupS12.Name = "cmdLookupS12"
        Me.cmdLookupS12.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS12.TabIndex = 23
        Me.cmdLookupS12.Text = "<-"
        Me.cmdLookupS12.UseVisualStyleBackColor = False
        '
        'txtS7
        '
        Me.txtS7.Location = New System.Drawing.Point(87, 31)
        Me.txtS7.Name = "txtS7"
        Me.txtS7.ReadOnly = True
        Me.txtS7.Size = New System.Drawing.Size(199, 23)
        Me.txtS7.TabIndex = 41
        '
        'cmdLookupS11
        '
        Me.cmdLookupS11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS11.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS11.Location = New System.Drawing.Point(264, 157)
        Me.cmdLookupS11.Name = "cmdLookupS11"
        Me.cmdLookupS11.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS11.TabIndex = 21
        Me.cmdLookupS11.Text = "<-"
        Me.cmdLookupS11.UseVisualStyleBackColor = False
        '
        'cmbS8
        '
        Me.cmbS8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS8.Enabled = False
        Me.cmbS8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS8.FormattingEnabled = True
        Me.cmbS8.Location = New System.Drawing.Point(29, 63)
        Me.cmbS8.Name = "cmbS8"
        Me.cmbS8.Size = New System.Drawing.Size(56, 21)
        Me.cmbS8.TabIndex = 14
        '
        'cmdLookupS10
        '
        Me.cmdLookupS10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS10.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS10.Location = New System.Drawing.Point(264, 126)
        Me.cmdLookupS10.Name = "cmdLookupS10"
        Me.cmdLookupS10.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS10.TabIndex = 19
        Me.cmdLookupS10.Text = "<-"
        Me.cmdLookupS10.UseVisualStyleBackColor = False
        '
        'txtS8
        '
        Me.txtS8.Location = New System.Drawing.Point(87, 62)
        Me.txtS8.Name = "txtS8"
        Me.txtS8.ReadOnly = True
        Me.txtS8.Size = New System.Drawing.Size(199, 23)
        Me.txtS8.TabIndex = 42
        '
        'cmdLookupS9
        '
        Me.cmdLookupS9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS9.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS9.Location = New System.Drawing.Point(264, 95)
        Me.cmdLookupS9.Name = "cmdLookupS9"
        Me.cmdLookupS9.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS9.TabIndex = 17
        Me.cmdLookupS9.Text = "<-"
        Me.cmdLookupS9.UseVisualStyleBackColor = False
        '
        'cmbS7
        '
        Me.cmbS7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS7.Enabled = False
        Me.cmbS7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS7.FormattingEnabled = True
        Me.cmbS7.Location = New System.Drawing.Point(29, 32)
        Me.cmbS7.Name = "cmbS7"
        Me.cmbS7.Size = New System.Drawing.Size(56, 21)
        Me.cmbS7.TabIndex = 12
        '
        'txtS9
        '
        Me.txtS9.Location = New System.Drawing.Point(87, 93)
        Me.txtS9.Name = "txtS9"
        Me.txtS9.ReadOnly = True
        Me.txtS9.Size = New System.Drawing.Size(199, 23)
        Me.txtS9.TabIndex = 43
        '
        'txtS10
        '
        Me.txtS10.Location = New System.Drawing.Point(87, 124)
        Me.txtS10.Name = "txtS10"
        Me.txtS10.ReadOnly = True
        Me.txtS10.Size = New System.Drawing.Size(199, 23)
        Me.txtS10.TabIndex = 44
        '
        'txtS11
        '
        Me.txtS11.Location = New System.Drawing.Point(87, 155)
        Me.txtS11.Name = "txtS11"
        Me.txtS11.ReadOnly = True
        Me.txtS11.Size = New System.Drawing.Size(199, 23)
        Me.txtS11.TabIndex = 45
        '
        'txtS12
        '
        Me.txtS12.Location = New System.Drawing.Point(87, 186)
        Me.txtS12.Name = "txtS12"
        Me.txtS12.ReadOnly = True
        Me.txtS12.Size = New System.Drawing.Size(199, 23)
        Me.txtS12.TabIndex = 46
        '
        'Label84
        '
        Me.Label84.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label84.BackColor = System.Drawing.Color.Purple
        Me.Label84.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(6, 75)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(625, 17)
        Me.Label84.TabIndex = 55
        Me.Label84.Text = "CLASS TERM SUBJECTS"
        '
        'Panel14
        '
        Me.Panel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel14.Controls.Add(Me.chk6)
        Me.Panel14.Controls.Add(Me.chk5)
        Me.Panel14.Controls.Add(Me.chk4)
        Me.Panel14.Controls.Add(Me.chk3)
        Me.Panel14.Controls.Add(Me.chk2)
        Me.Panel14.Controls.Add(Me.chk1)
        Me.Panel14.Controls.Add(Me.cmdLookupS1)
        Me.Panel14.Controls.Add(Me.cmdLookupS6)
        Me.Panel14.Controls.Add(Me.cmdLookupS5)
        Me.Panel14.Controls.Add(Me.txtS1)
        Me.Panel14.Controls.Add(Me.cmdLookupS4)
        Me.Panel14.Controls.Add(Me.cmbS1)
        Me.Panel14.Controls.Add(Me.cmdLookupS3)
        Me.Panel14.Controls.Add(Me.cmbS2)
        Me.Panel14.Controls.Add(Me.cmdLookupS2)
        Me.Panel14.Controls.Add(Me.cmbS3)
        Me.Panel14.Controls.Add(Me.cmbS4)
        Me.Panel14.Controls.Add(Me.cmbS5)
        Me.Panel14.Controls.Add(Me.cmbS6)
        Me.Panel14.Controls.Add(Me.txtS6)
        Me.Panel14.Controls.Add(Me.txtS5)
        Me.Panel14.Controls.Add(Me.txtS4)
        Me.Panel14.Controls.Add(Me.txtS3)
        Me.Panel14.Controls.Add(Me.Label53)
        Me.Panel14.Controls.Add(Me.txtS2)
        Me.Panel14.Controls.Add(Me.Label52)
        Me.Panel14.Controls.Add(Me.Label51)
        Me.Panel14.Controls.Add(Me.Label50)
        Me.Panel14.Controls.Add(Me.Label18)
        Me.Panel14.Controls.Add(Me.Label59)
        Me.Panel14.Location = New System.Drawing.Point(6, 92)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(306, 238)
        Me.Panel14.TabIndex = 54
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Enabled = False
        Me.chk6.Location = New System.Drawing.Point(284, 190)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(15, 14)
        Me.chk6.TabIndex = 53
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Enabled = False
        Me.chk5.Location = New System.Drawing.Point(284, 159)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(15, 14)
        Me.chk5.TabIndex = 52
        Me.chk5.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Enabled = False
        Me.chk4.Location = New System.Drawing.Point(284, 128)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(15, 14)
        Me.chk4.TabIndex = 51
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Enabled = False
        Me.chk3.Location = New System.Drawing.Point(284, 97)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(15, 14)
        Me.chk3.TabIndex = 50
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Enabled = False
        Me.chk2.Location = New System.Drawing.Point(284, 66)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(15, 14)
        Me.chk2.TabIndex = 49
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Enabled = False
        Me.chk1.Location = New System.Drawing.Point(284, 35)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(15, 14)
        Me.chk1.TabIndex = 48
        Me.chk1.UseVisualStyleBackColor = True
        '
        'cmdLookupS1
        '
        Me.cmdLookupS1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS1.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS1.Location = New System.Drawing.Point(260, 33)
        Me.cmdLookupS1.Name = "cmdLookupS1"
        Me.cmdLookupS1.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS1.TabIndex = 1
        Me.cmdLookupS1.Text = "<-"
        Me.cmdLookupS1.UseVisualStyleBackColor = False
        '
        'cmdLookupS6
        '
        Me.cmdLookupS6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS6.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS6.Location = New System.Drawing.Point(260, 188)
        Me.cmdLookupS6.Name = "cmdLookupS6"
        Me.cmdLookupS6.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS6.TabIndex = 11
        Me.cmdLookupS6.Text = "<-"
        Me.cmdLookupS6.UseVisualStyleBackColor = False
        '
        'cmdLookupS5
        '
        Me.cmdLookupS5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS5.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS5.Location = New System.Drawing.Point(260, 157)
        Me.cmdLookupS5.Name = "cmdLookupS5"
        Me.cmdLookupS5.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS5.TabIndex = 9
        Me.cmdLookupS5.Text = "<-"
        Me.cmdLookupS5.UseVisualStyleBackColor = False
        '
        'txtS1
        '
        Me.txtS1.Location = New System.Drawing.Point(83, 31)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.ReadOnly = True
        Me.txtS1.Size = New System.Drawing.Size(199, 23)
        Me.txtS1.TabIndex = 35
        '
        'cmdLookupS4
        '
        Me.cmdLookupS4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS4.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS4.Location = New System.Drawing.Point(260, 126)
        Me.cmdLookupS4.Name = "cmdLookupS4"
        Me.cmdLookupS4.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS4.TabIndex = 7
        Me.cmdLookupS4.Text = "<-"
        Me.cmdLookupS4.UseVisualStyleBackColor = False
        '
        'cmbS1
        '
        Me.cmbS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS1.Enabled = False
        Me.cmbS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS1.FormattingEnabled = True
        Me.cmbS1.Location = New System.Drawing.Point(23, 32)
        Me.cmbS1.Name = "cmbS1"
        Me.cmbS1.Size = New System.Drawing.Size(58, 21)
        Me.cmbS1.TabIndex = 0
        '
        'cmdLookupS3
        '
        Me.cmdLookupS3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS3.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS3.Location = New System.Drawing.Point(260, 95)
        Me.cmdLookupS3.Name = "cmdLookupS3"
        Me.cmdLookupS3.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS3.TabIndex = 5
        Me.cmdLookupS3.Text = "<-"
        Me.cmdLookupS3.UseVisualStyleBackColor = False
        '
        'cmbS2
        '
        Me.cmbS2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS2.Enabled = False
        Me.cmbS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS2.FormattingEnabled = True
        Me.cmbS2.Location = New System.Drawing.Point(23, 63)
        Me.cmbS2.Name = "cmbS2"
        Me.cmbS2.Size = New System.Drawing.Size(58, 21)
        Me.cmbS2.TabIndex = 2
        '
        'cmdLookupS2
        '
        Me.cmdLookupS2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLookupS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupS2.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS2.Location = New System.Drawing.Point(260, 64)
        Me.cmdLookupS2.Name = "cmdLookupS2"
        Me.cmdLookupS2.Size = New System.Drawing.Size(20, 19)
        Me.cmdLookupS2.TabIndex = 3
        Me.cmdLookupS2.Text = "<-"
        Me.cmdLookupS2.UseVisualStyleBackColor = False
        '
        'cmbS3
        '
        Me.cmbS3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS3.Enabled = False
        Me.cmbS3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS3.FormattingEnabled = True
        Me.cmbS3.Location = New System.Drawing.Point(23, 94)
        Me.cmbS3.Name = "cmbS3"
        Me.cmbS3.Size = New System.Drawing.Size(58, 21)
        Me.cmbS3.TabIndex = 4
        '
        'cmbS4
        '
        Me.cmbS4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS4.Enabled = False
        Me.cmbS4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS4.FormattingEnabled = True
        Me.cmbS4.Location = New System.Drawing.Point(23, 125)
        Me.cmbS4.Name = "cmbS4"
        Me.cmbS4.Size = New System.Drawing.Size(58, 21)
        Me.cmbS4.TabIndex = 6
        '
        'cmbS5
        '
        Me.cmbS5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS5.Enabled = False
        Me.cmbS5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS5.FormattingEnabled = True
        Me.cmbS5.Location = New System.Drawing.Point(23, 156)
        Me.cmbS5.Name = "cmbS5"
        Me.cmbS5.Size = New System.Drawing.Size(58, 21)
        Me.cmbS5.TabIndex = 8
        '
        'cmbS6
        '
        Me.cmbS6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbS6.Enabled = False
        Me.cmbS6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS6.FormattingEnabled = True
        Me.cmbS6.Location = New System.Drawing.Point(23, 187)
        Me.cmbS6.Name = "cmbS6"
        Me.cmbS6.Size = New System.Drawing.Size(58, 21)
        Me.cmbS6.TabIndex = 10
        '
        'txtS6
        '
        Me.txtS6.Location = New System.Drawing.Point(83, 186)
        Me.txtS6.Name = "txtS6"
        Me.txtS6.ReadOnly = True
        Me.txtS6.Size = New System.Drawing.Size(199, 23)
        Me.txtS6.TabIndex = 40
        '
        'txtS5
        '
        Me.txtS5.Location = New System.Drawing.Point(83, 155)
        Me.txtS5.Name = "txtS5"
        Me.txtS5.ReadOnly = True
        Me.txtS5.Size = New System.Drawing.Size(199, 23)
        Me.txtS5.TabIndex = 39
        '
        'txtS4
        '
        Me.txtS4.Location = New System.Drawing.Point(83, 124)
        Me.txtS4.Name = "txtS4"
        Me.txtS4.ReadOnly = True
        Me.txtS4.Size = New System.Drawing.Size(199, 23)
        Me.txtS4.TabIndex = 38
        '
        'txtS3
        '
        Me.txtS3.Location = New System.Drawing.Point(83, 93)
        Me.txtS3.Name = "txtS3"
        Me.txtS3.ReadOnly = True
        Me.txtS3.Size = New System.Drawing.Size(199, 23)
        Me.txtS3.TabIndex = 37
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(9, 34)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(15, 16)
        Me.Label53.TabIndex = 23
        Me.Label53.Text = "1"
        '
        'txtS2
        '
        Me.txtS2.Location = New System.Drawing.Point(83, 62)
        Me.txtS2.Name = "txtS2"
        Me.txtS2.ReadOnly = True
        Me.txtS2.Size = New System.Drawing.Size(199, 23)
        Me.txtS2.TabIndex = 36
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(9, 65)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 16)
        Me.Label52.TabIndex = 24
        Me.Label52.Text = "2"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(9, 158)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 16)
        Me.Label51.TabIndex = 25
        Me.Label51.Text = "5"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(9, 127)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(15, 16)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 16)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "3"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(9, 189)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(15, 16)
        Me.Label59.TabIndex = 28
        Me.Label59.Text = "6"
        '
        'Label82
        '
        Me.Label82.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label82.BackColor = System.Drawing.Color.Purple
        Me.Label82.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(6, 8)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(625, 17)
        Me.Label82.TabIndex = 53
        Me.Label82.Text = "NUMBER OF SUBJECTS"
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel13.Controls.Add(Me.Label83)
        Me.Panel13.Controls.Add(Me.cmbNoSubjects)
        Me.Panel13.Location = New System.Drawing.Point(6, 25)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(625, 47)
        Me.Panel13.TabIndex = 52
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Teal
        Me.Label83.Location = New System.Drawing.Point(226, 16)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(51, 13)
        Me.Label83.TabIndex = 50
        Me.Label83.Text = "Number"
        '
        'cmbNoSubjects
        '
        Me.cmbNoSubjects.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNoSubjects.FormattingEnabled = True
        Me.cmbNoSubjects.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbNoSubjects.Location = New System.Drawing.Point(284, 10)
        Me.cmbNoSubjects.Name = "cmbNoSubjects"
        Me.cmbNoSubjects.Size = New System.Drawing.Size(67, 24)
        Me.cmbNoSubjects.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.Controls.Add(Me.txtS_1)
        Me.Panel2.Controls.Add(Me.txtClassTeacherID)
        Me.Panel2.Controls.Add(Me.txtID)
        Me.Panel2.Controls.Add(Me.cmbTeacherType)
        Me.Panel2.Controls.Add(Me.cmdUserLov)
        Me.Panel2.Controls.Add(Me.cmbClassMaster)
        Me.Panel2.Controls.Add(Me.cmdLookupS_1)
        Me.Panel2.Controls.Add(Me.cmbS_1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.cmbTimePeriod)
        Me.Panel2.Controls.Add(Me.cmbOrder)
        Me.Panel2.Controls.Add(Me.cmbDay)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.cmdTp)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(8, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(195, 362)
        Me.Panel2.TabIndex = 131
        '
        'txtS_1
        '
        Me.txtS_1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtS_1.ForeColor = System.Drawing.Color.Navy
        Me.txtS_1.Location = New System.Drawing.Point(13, 192)
        Me.txtS_1.Name = "txtS_1"
        Me.txtS_1.Size = New System.Drawing.Size(171, 53)
        Me.txtS_1.TabIndex = 156
        Me.txtS_1.Text = "..."
        '
        'txtClassTeacherID
        '
        Me.txtClassTeacherID.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtClassTeacherID.ForeColor = System.Drawing.Color.Navy
        Me.txtClassTeacherID.Location = New System.Drawing.Point(13, 335)
        Me.txtClassTeacherID.Name = "txtClassTeacherID"
        Me.txtClassTeacherID.Size = New System.Drawing.Size(171, 23)
        Me.txtClassTeacherID.TabIndex = 155
        Me.txtClassTeacherID.Text = "..."
        Me.txtClassTeacherID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtID
        '
        Me.txtID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtID.BackColor = System.Drawing.Color.Lavender
        Me.txtID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtID.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.ForeColor = System.Drawing.Color.MediumOrchid
        Me.txtID.Location = New System.Drawing.Point(116, 29)
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
        Me.txtID.Size = New System.Drawing.Size(69, 16)
        Me.txtID.TabIndex = 154
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTeacherType
        '
        Me.cmbTeacherType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTeacherType.Enabled = False
        Me.cmbTeacherType.FormattingEnabled = True
        Me.cmbTeacherType.ItemHeight = 16
        Me.cmbTeacherType.Items.AddRange(New Object() {"", "Class Teacher", "Subject Teacher"})
        Me.cmbTeacherType.Location = New System.Drawing.Point(13, 261)
        Me.cmbTeacherType.MaxLength = 50
        Me.cmbTeacherType.Name = "cmbTeacherType"
        Me.cmbTeacherType.Size = New System.Drawing.Size(146, 24)
        Me.cmbTeacherType.TabIndex = 153
        '
        'cmdUserLov
        '
        Me.cmdUserLov.BackColor = System.Drawing.Color.White
        Me.cmdUserLov.Enabled = False
        Me.cmdUserLov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUserLov.ForeColor = System.Drawing.Color.Teal
        Me.cmdUserLov.Image = CType(resources.GetObject("cmdUserLov.Image"), System.Drawing.Image)
        Me.cmdUserLov.Location = New System.Drawing.Point(162, 306)
        Me.cmdUserLov.Name = "cmdUserLov"
        Me.cmdUserLov.Size = New System.Drawing.Size(22, 24)
        Me.cmdUserLov.TabIndex = 150
        Me.cmdUserLov.UseVisualStyleBackColor = False
        '
        'cmbClassMaster
        '
        Me.cmbClassMaster.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClassMaster.Enabled = False
        Me.cmbClassMaster.FormattingEnabled = True
        Me.cmbClassMaster.ItemHeight = 16
        Me.cmbClassMaster.Location = New System.Drawing.Point(13, 306)
        Me.cmbClassMaster.MaxLength = 50
        Me.cmbClassMaster.Name = "cmbClassMaster"
        Me.cmbClassMaster.Size = New System.Drawing.Size(146, 24)
        Me.cmbClassMaster.TabIndex = 149
        '
        'cmdLookupS_1
        '
        Me.cmdLookupS_1.BackColor = System.Drawing.Color.White
        Me.cmdLookupS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS_1.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS_1.Image = CType(resources.GetObject("cmdLookupS_1.Image"), System.Drawing.Image)
        Me.cmdLookupS_1.Location = New System.Drawing.Point(121, 168)
        Me.cmdLookupS_1.Name = "cmdLookupS_1"
        Me.cmdLookupS_1.Size = New System.Drawing.Size(21, 21)
        Me.cmdLookupS_1.TabIndex = 147
        Me.cmdLookupS_1.UseVisualStyleBackColor = False
        '
        'cmbS_1
        '
        Me.cmbS_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS_1.FormattingEnabled = True
        Me.cmbS_1.Location = New System.Drawing.Point(13, 168)
        Me.cmbS_1.Name = "cmbS_1"
        Me.cmbS_1.Size = New System.Drawing.Size(106, 21)
        Me.cmbS_1.TabIndex = 146
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.DarkRed
        Me.Label13.Location = New System.Drawing.Point(10, 94)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 16)
        Me.Label13.TabIndex = 145
        Me.Label13.Text = "Time Period"
        '
        'cmbTimePeriod
        '
        Me.cmbTimePeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTimePeriod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTimePeriod.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTimePeriod.ForeColor = System.Drawing.Color.Teal
        Me.cmbTimePeriod.FormattingEnabled = True
        Me.cmbTimePeriod.ItemHeight = 16
        Me.cmbTimePeriod.Items.AddRange(New Object() {"", "Yes", "No"})
        Me.cmbTimePeriod.Location = New System.Drawing.Point(13, 110)
        Me.cmbTimePeriod.Name = "cmbTimePeriod"
        Me.cmbTimePeriod.Size = New System.Drawing.Size(146, 24)
        Me.cmbTimePeriod.TabIndex = 144
        '
        'cmbOrder
        '
        Me.cmbOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOrder.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOrder.ForeColor = System.Drawing.Color.Teal
        Me.cmbOrder.FormattingEnabled = True
        Me.cmbOrder.ItemHeight = 16
        Me.cmbOrder.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbOrder.Location = New System.Drawing.Point(13, 67)
        Me.cmbOrder.Name = "cmbOrder"
        Me.cmbOrder.Size = New System.Drawing.Size(44, 24)
        Me.cmbOrder.TabIndex = 143
        '
        'cmbDay
        '
        Me.cmbDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDay.ForeColor = System.Drawing.Color.Teal
        Me.cmbDay.FormattingEnabled = True
        Me.cmbDay.ItemHeight = 16
        Me.cmbDay.Items.AddRange(New Object() {"", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
        Me.cmbDay.Location = New System.Drawing.Point(13, 24)
        Me.cmbDay.Name = "cmbDay"
        Me.cmbDay.Size = New System.Drawing.Size(97, 24)
        Me.cmbDay.TabIndex = 142
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbDay, "Does this fee applies to All Students or just the newly admitted students?")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.DarkRed
        Me.Label11.Location = New System.Drawing.Point(10, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 16)
        Me.Label11.TabIndex = 141
        Me.Label11.Text = "Order"
        '
        'cmdTp
        '
        Me.cmdTp.BackColor = System.Drawing.Color.White
        Me.cmdTp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTp.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTp.ForeColor = System.Drawing.Color.Teal
        Me.cmdTp.Image = CType(resources.GetObject("cmdTp.Image"), System.Drawing.Image)
        Me.cmdTp.Location = New System.Drawing.Point(162, 110)
        Me.cmdTp.Name = "cmdTp"
        Me.cmdTp.Size = New System.Drawing.Size(22, 24)
        Me.cmdTp.TabIndex = 0
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdTp, "Click to look for type of fees")
        Me.cmdTp.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.DarkRed
        Me.Label10.Location = New System.Drawing.Point(10, 245)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 16)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "Teacher Type"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.DarkRed
        Me.Label9.Location = New System.Drawing.Point(10, 290)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "Teacher Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(10, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 16)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Subject"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DarkRed
        Me.Label7.Location = New System.Drawing.Point(10, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 16)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Day"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.cmbAlias)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtStudentCordinator)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbAcademicYear)
        Me.Panel1.Controls.Add(Me.dateStartTerm)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cmbClass)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmbTerm)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmdLookupTerm)
        Me.Panel1.Controls.Add(Me.cmbTermCode)
        Me.Panel1.Location = New System.Drawing.Point(8, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(847, 60)
        Me.Panel1.TabIndex = 130
        '
        'cmbAlias
        '
        Me.cmbAlias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAlias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlias.Enabled = False
        Me.cmbAlias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAlias.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlias.ForeColor = System.Drawing.Color.Teal
        Me.cmbAlias.FormattingEnabled = True
        Me.cmbAlias.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbAlias.Location = New System.Drawing.Point(451, 25)
        Me.cmbAlias.Name = "cmbAlias"
        Me.cmbAlias.Size = New System.Drawing.Size(102, 24)
        Me.cmbAlias.TabIndex = 133
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Brown
        Me.Label14.Location = New System.Drawing.Point(448, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 132
        Me.Label14.Text = "Alias"
        '
        'txtStudentCordinator
        '
        Me.txtStudentCordinator.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStudentCordinator.ForeColor = System.Drawing.Color.Teal
        Me.txtStudentCordinator.Location = New System.Drawing.Point(732, 25)
        Me.txtStudentCordinator.Name = "txtStudentCordinator"
        Me.txtStudentCordinator.ReadOnly = True
        Me.txtStudentCordinator.Size = New System.Drawing.Size(108, 21)
        Me.txtStudentCordinator.TabIndex = 131
        Me.txtStudentCordinator.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Brown
        Me.Label6.Location = New System.Drawing.Point(779, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 16)
        Me.Label6.TabIndex = 130
        Me.Label6.Text = "Cordinator"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(147, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 16)
        Me.Label3.TabIndex = 129
        Me.Label3.Text = "Year [AY]"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Enabled = False
        Me.cmbAcademicYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.Teal
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(148, 25)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(88, 24)
        Me.cmbAcademicYear.TabIndex = 128
        '
        'dateStartTerm
        '
        Me.dateStartTerm.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateStartTerm.CustomFormat = "dd/MM/yyyy"
        Me.dateStartTerm.Enabled = False
        Me.dateStartTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateStartTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateStartTerm.Location = New System.Drawing.Point(634, 25)
        Me.dateStartTerm.Name = "dateStartTerm"
        Me.dateStartTerm.Size = New System.Drawing.Size(96, 21)
        Me.dateStartTerm.TabIndex = 127
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Brown
        Me.Label5.Location = New System.Drawing.Point(632, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 126
        Me.Label5.Text = "This term begins"
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbClass.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClass.ForeColor = System.Drawing.Color.Teal
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(238, 25)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(209, 24)
        Me.cmbClass.TabIndex = 125
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Brown
        Me.Label4.Location = New System.Drawing.Point(553, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 16)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Term"
        Me.ToolTipFeeMgt.SetToolTip(Me.Label4, "Click here to see full Term")
        '
        'cmbTerm
        '
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTerm.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 16
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(556, 25)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(75, 24)
        Me.cmbTerm.TabIndex = 123
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Brown
        Me.Label36.Location = New System.Drawing.Point(235, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 16)
        Me.Label36.TabIndex = 122
        Me.Label36.Text = "Class"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Brown
        Me.Label2.Location = New System.Drawing.Point(5, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "Select Term"
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.White
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Image = CType(resources.GetObject("cmdLookupTerm.Image"), System.Drawing.Image)
        Me.cmdLookupTerm.Location = New System.Drawing.Point(117, 25)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(28, 24)
        Me.cmdLookupTerm.TabIndex = 120
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupTerm, "Click to look for Class Term")
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTermCode.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.ForeColor = System.Drawing.Color.Teal
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(7, 25)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(107, 24)
        Me.cmbTermCode.TabIndex = 119
        '
        'panel_DuplicateTerm
        '
        Me.panel_DuplicateTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_DuplicateTerm.BackColor = System.Drawing.Color.Lavender
        Me.panel_DuplicateTerm.Controls.Add(Me.cmdAddCurrentStructure)
        Me.panel_DuplicateTerm.Controls.Add(Me.cmdDup)
        Me.panel_DuplicateTerm.Controls.Add(Me.cmbTCD)
        Me.panel_DuplicateTerm.Controls.Add(Me.Label12)
        Me.panel_DuplicateTerm.Location = New System.Drawing.Point(217, 480)
        Me.panel_DuplicateTerm.Name = "panel_DuplicateTerm"
        Me.panel_DuplicateTerm.Size = New System.Drawing.Size(339, 31)
        Me.panel_DuplicateTerm.TabIndex = 142
        Me.panel_DuplicateTerm.Visible = False
        '
        'cmdAddCurrentStructure
        '
        Me.cmdAddCurrentStructure.BackColor = System.Drawing.Color.Lavender
        Me.cmdAddCurrentStructure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAddCurrentStructure.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdAddCurrentStructure.ForeColor = System.Drawing.Color.Maroon
        Me.cmdAddCurrentStructure.Location = New System.Drawing.Point(166, 3)
        Me.cmdAddCurrentStructure.Name = "cmdAddCurrentStructure"
        Me.cmdAddCurrentStructure.Size = New System.Drawing.Size(170, 26)
        Me.cmdAddCurrentStructure.TabIndex = 125
        Me.cmdAddCurrentStructure.Text = "A&ssign Time Table Structure"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAddCurrentStructure, "Click to assign current fee structure to the selected Term")
        Me.cmdAddCurrentStructure.UseVisualStyleBackColor = False
        '
        'cmdDup
        '
        Me.cmdDup.BackColor = System.Drawing.Color.White
        Me.cmdDup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDup.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDup.ForeColor = System.Drawing.Color.Teal
        Me.cmdDup.Image = CType(resources.GetObject("cmdDup.Image"), System.Drawing.Image)
        Me.cmdDup.Location = New System.Drawing.Point(134, 3)
        Me.cmdDup.Name = "cmdDup"
        Me.cmdDup.Size = New System.Drawing.Size(28, 26)
        Me.cmdDup.TabIndex = 123
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdDup, "Click to look for Class Term")
        Me.cmdDup.UseVisualStyleBackColor = False
        '
        'cmbTCD
        '
        Me.cmbTCD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTCD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTCD.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTCD.ForeColor = System.Drawing.Color.Teal
        Me.cmbTCD.FormattingEnabled = True
        Me.cmbTCD.Location = New System.Drawing.Point(62, 4)
        Me.cmbTCD.Name = "cmbTCD"
        Me.cmbTCD.Size = New System.Drawing.Size(70, 24)
        Me.cmbTCD.TabIndex = 122
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(4, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 16)
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "To Term"
        '
        'cmdRemove
        '
        Me.cmdRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRemove.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRemove.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdRemove.ForeColor = System.Drawing.Color.Maroon
        Me.cmdRemove.Location = New System.Drawing.Point(745, 482)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(62, 26)
        Me.cmdRemove.TabIndex = 133
        Me.cmdRemove.Text = "&Remove"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdRemove, "Click to remove selected Fee from list")
        Me.cmdRemove.UseVisualStyleBackColor = False
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdd.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdAdd.ForeColor = System.Drawing.Color.Maroon
        Me.cmdAdd.Location = New System.Drawing.Point(680, 482)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(62, 26)
        Me.cmdAdd.TabIndex = 0
        Me.cmdAdd.Text = "&Add"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAdd, "Click to add Fee details")
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'chkDuplicate
        '
        Me.chkDuplicate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkDuplicate.AutoSize = True
        Me.chkDuplicate.ForeColor = System.Drawing.SystemColors.Menu
        Me.chkDuplicate.Location = New System.Drawing.Point(9, 486)
        Me.chkDuplicate.Name = "chkDuplicate"
        Me.chkDuplicate.Size = New System.Drawing.Size(191, 20)
        Me.chkDuplicate.TabIndex = 143
        Me.chkDuplicate.Text = "&Import Time Table Structure"
        Me.chkDuplicate.UseVisualStyleBackColor = True
        '
        'cmdUpdateOrder
        '
        Me.cmdUpdateOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateOrder.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdUpdateOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUpdateOrder.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdUpdateOrder.ForeColor = System.Drawing.Color.Teal
        Me.cmdUpdateOrder.Location = New System.Drawing.Point(568, 482)
        Me.cmdUpdateOrder.Name = "cmdUpdateOrder"
        Me.cmdUpdateOrder.Size = New System.Drawing.Size(109, 26)
        Me.cmdUpdateOrder.TabIndex = 157
        Me.cmdUpdateOrder.Text = "Update &Order"
        Me.cmdUpdateOrder.UseVisualStyleBackColor = False
        '
        'frmTermTimeTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Purple
        Me.ClientSize = New System.Drawing.Size(881, 516)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdUpdateOrder)
        Me.Controls.Add(Me.chkDuplicate)
        Me.Controls.Add(Me.panel_DuplicateTerm)
        Me.Controls.Add(Me.cmdRemove)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTermTimeTable"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabTimeTableEntries.ResumeLayout(False)
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabClassTermSubjects.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panel_DuplicateTerm.ResumeLayout(False)
        Me.panel_DuplicateTerm.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
