<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDutyRoster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDutyRoster))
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
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbSelectTeacher = New System.Windows.Forms.ComboBox
        Me.picEmployee = New System.Windows.Forms.PictureBox
        Me.listboxTeachers = New System.Windows.Forms.ListBox
        Me.cmdLov_teacher = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtTeachersOnDuty = New System.Windows.Forms.TextBox
        Me.cmdFindLp = New System.Windows.Forms.Button
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblExaminerID = New System.Windows.Forms.Label
        Me.cmdAddExaminer = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.sPanel = New System.Windows.Forms.Panel
        Me.lblCur = New System.Windows.Forms.Label
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.cmbID = New System.Windows.Forms.ComboBox
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.cmdSaveRoster = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TimeC = New System.Windows.Forms.DateTimePicker
        Me.dateC = New System.Windows.Forms.DateTimePicker
        Me.txtU = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbNoWeeks = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbTermDays = New System.Windows.Forms.ComboBox
        Me.cmbMidTermDays = New System.Windows.Forms.ComboBox
        Me.cmbHolidays = New System.Windows.Forms.ComboBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.dateNextTerm = New System.Windows.Forms.DateTimePicker
        Me.Label66 = New System.Windows.Forms.Label
        Me.dateMidTermStart = New System.Windows.Forms.DateTimePicker
        Me.Label22 = New System.Windows.Forms.Label
        Me.dateTermEnd = New System.Windows.Forms.DateTimePicker
        Me.dateTermStart = New System.Windows.Forms.DateTimePicker
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblCount = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.dateWeekEnd = New System.Windows.Forms.DateTimePicker
        Me.dateWeekStart = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbLevel = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbWeekNo = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbSession = New System.Windows.Forms.ComboBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtTermDatesID = New System.Windows.Forms.TextBox
        Me.cmdLp = New System.Windows.Forms.Button
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.sPanel.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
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
        'cmbSelectTeacher
        '
        Me.cmbSelectTeacher.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectTeacher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSelectTeacher.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectTeacher.ForeColor = System.Drawing.Color.Navy
        Me.cmbSelectTeacher.FormattingEnabled = True
        Me.cmbSelectTeacher.Location = New System.Drawing.Point(8, 23)
        Me.cmbSelectTeacher.Name = "cmbSelectTeacher"
        Me.cmbSelectTeacher.Size = New System.Drawing.Size(185, 22)
        Me.cmbSelectTeacher.TabIndex = 0
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbSelectTeacher, "Locked employees cannot be displayed here")
        '
        'picEmployee
        '
        Me.picEmployee.BackColor = System.Drawing.Color.Silver
        Me.picEmployee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picEmployee.Image = My.Resources.male
        Me.picEmployee.InitialImage = CType(resources.GetObject("picEmployee.InitialImage"), System.Drawing.Image)
        Me.picEmployee.Location = New System.Drawing.Point(9, 56)
        Me.picEmployee.Name = "picEmployee"
        Me.picEmployee.Size = New System.Drawing.Size(75, 85)
        Me.picEmployee.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEmployee.TabIndex = 152
        Me.picEmployee.TabStop = False
        Me.ToolTipFeeMgt.SetToolTip(Me.picEmployee, "Click to select employee picture")
        '
        'listboxTeachers
        '
        Me.listboxTeachers.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxTeachers.ForeColor = System.Drawing.Color.Maroon
        Me.listboxTeachers.FormattingEnabled = True
        Me.listboxTeachers.ItemHeight = 16
        Me.listboxTeachers.Location = New System.Drawing.Point(8, 161)
        Me.listboxTeachers.Name = "listboxTeachers"
        Me.listboxTeachers.Size = New System.Drawing.Size(185, 84)
        Me.listboxTeachers.TabIndex = 211
        Me.ToolTipFeeMgt.SetToolTip(Me.listboxTeachers, "Doubl-click to remove teacher")
        '
        'cmdLov_teacher
        '
        Me.cmdLov_teacher.BackColor = System.Drawing.Color.White
        Me.cmdLov_teacher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLov_teacher.ForeColor = System.Drawing.Color.Teal
        Me.cmdLov_teacher.Image = CType(resources.GetObject("cmdLov_teacher.Image"), System.Drawing.Image)
        Me.cmdLov_teacher.Location = New System.Drawing.Point(195, 23)
        Me.cmdLov_teacher.Name = "cmdLov_teacher"
        Me.cmdLov_teacher.Size = New System.Drawing.Size(26, 22)
        Me.cmdLov_teacher.TabIndex = 1
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLov_teacher, "Click to search for teachers")
        Me.cmdLov_teacher.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(11, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 212
        Me.PictureBox1.TabStop = False
        Me.ToolTipFeeMgt.SetToolTip(Me.PictureBox1, "Click to select employee picture")
        '
        'txtTeachersOnDuty
        '
        Me.txtTeachersOnDuty.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeachersOnDuty.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTeachersOnDuty.Location = New System.Drawing.Point(19, 221)
        Me.txtTeachersOnDuty.Multiline = True
        Me.txtTeachersOnDuty.Name = "txtTeachersOnDuty"
        Me.txtTeachersOnDuty.ReadOnly = True
        Me.txtTeachersOnDuty.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTeachersOnDuty.Size = New System.Drawing.Size(210, 86)
        Me.txtTeachersOnDuty.TabIndex = 221
        Me.ToolTipFeeMgt.SetToolTip(Me.txtTeachersOnDuty, "Doubl-click to edit")
        '
        'cmdFindLp
        '
        Me.cmdFindLp.BackColor = System.Drawing.Color.White
        Me.cmdFindLp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFindLp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFindLp.ForeColor = System.Drawing.Color.Teal
        Me.cmdFindLp.Image = CType(resources.GetObject("cmdFindLp.Image"), System.Drawing.Image)
        Me.cmdFindLp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFindLp.Location = New System.Drawing.Point(506, 352)
        Me.cmdFindLp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFindLp.Name = "cmdFindLp"
        Me.cmdFindLp.Size = New System.Drawing.Size(51, 22)
        Me.cmdFindLp.TabIndex = 215
        Me.cmdFindLp.Text = "&Find"
        Me.cmdFindLp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdFindLp, "Use Look up table to find school annals")
        Me.cmdFindLp.UseVisualStyleBackColor = False
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(701, 349)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(69, 28)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Duty Roster"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTerm
        '
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 13
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three", "-----------------------------", "One - Mid Term", "Two - Mid Term", "Three - Mid Term", "-----------------------------", "Semester One", "Semester Two", "-----------------------------", "Mid-Semester One", "Mid-Semester Two", "-----------------------------", "Term One", "Term Two", "Term Three", "-----------------------------", "1", "2", "3"})
        Me.cmbTerm.Location = New System.Drawing.Point(99, 69)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(157, 21)
        Me.cmbTerm.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(96, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Term"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Enabled = False
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(155, 32)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(101, 21)
        Me.cmbAcademicYear.TabIndex = 24
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(154, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Year [AY]"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.picEmployee)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.listboxTeachers)
        Me.Panel1.Controls.Add(Me.lblExaminerID)
        Me.Panel1.Controls.Add(Me.cmdAddExaminer)
        Me.Panel1.Controls.Add(Me.cmbSelectTeacher)
        Me.Panel1.Controls.Add(Me.cmdLov_teacher)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Location = New System.Drawing.Point(541, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(229, 253)
        Me.Panel1.TabIndex = 209
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(5, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(169, 16)
        Me.Label9.TabIndex = 213
        Me.Label9.Text = "List of Teachers to be on duty"
        '
        'lblExaminerID
        '
        Me.lblExaminerID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExaminerID.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.lblExaminerID.Location = New System.Drawing.Point(90, 45)
        Me.lblExaminerID.Name = "lblExaminerID"
        Me.lblExaminerID.Size = New System.Drawing.Size(105, 21)
        Me.lblExaminerID.TabIndex = 155
        Me.lblExaminerID.Text = "..."
        Me.lblExaminerID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdAddExaminer
        '
        Me.cmdAddExaminer.BackColor = System.Drawing.Color.White
        Me.cmdAddExaminer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAddExaminer.ForeColor = System.Drawing.Color.Teal
        Me.cmdAddExaminer.Image = CType(resources.GetObject("cmdAddExaminer.Image"), System.Drawing.Image)
        Me.cmdAddExaminer.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdAddExaminer.Location = New System.Drawing.Point(133, 72)
        Me.cmdAddExaminer.Name = "cmdAddExaminer"
        Me.cmdAddExaminer.Size = New System.Drawing.Size(60, 69)
        Me.cmdAddExaminer.TabIndex = 14
        Me.cmdAddExaminer.Text = "Add"
        Me.cmdAddExaminer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAddExaminer.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(5, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 16)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Select Teacher"
        '
        'sPanel
        '
        Me.sPanel.BackColor = System.Drawing.Color.Teal
        Me.sPanel.Controls.Add(Me.lblCur)
        Me.sPanel.Controls.Add(Me.cmdNext)
        Me.sPanel.Controls.Add(Me.cmdBack)
        Me.sPanel.Controls.Add(Me.cmbID)
        Me.sPanel.Controls.Add(Me.cmdFindLp)
        Me.sPanel.Controls.Add(Me.cmdDelete)
        Me.sPanel.Controls.Add(Me.cmdSearch)
        Me.sPanel.Controls.Add(Me.cmdSaveRoster)
        Me.sPanel.Controls.Add(Me.Panel7)
        Me.sPanel.Controls.Add(Me.Panel6)
        Me.sPanel.Controls.Add(Me.Panel5)
        Me.sPanel.Controls.Add(Me.Panel4)
        Me.sPanel.Controls.Add(Me.Panel1)
        Me.sPanel.Controls.Add(Me.Panel3)
        Me.sPanel.Controls.Add(Me.cmdClose)
        Me.sPanel.Controls.Add(Me.Label1)
        Me.sPanel.Location = New System.Drawing.Point(5, 5)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(777, 380)
        Me.sPanel.TabIndex = 135
        '
        'lblCur
        '
        Me.lblCur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCur.ForeColor = System.Drawing.Color.Transparent
        Me.lblCur.Location = New System.Drawing.Point(292, 7)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(478, 16)
        Me.lblCur.TabIndex = 222
        Me.lblCur.Text = "..."
        Me.lblCur.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdNext.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdNext.Location = New System.Drawing.Point(349, 349)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(57, 28)
        Me.cmdNext.TabIndex = 217
        Me.cmdNext.Text = "&Next |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdBack.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdBack.Location = New System.Drawing.Point(292, 349)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(57, 28)
        Me.cmdBack.TabIndex = 216
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'cmbID
        '
        Me.cmbID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbID.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbID.FormattingEnabled = True
        Me.cmbID.Location = New System.Drawing.Point(7, 352)
        Me.cmbID.Name = "cmbID"
        Me.cmbID.Size = New System.Drawing.Size(101, 21)
        Me.cmbID.TabIndex = 150
        Me.cmbID.Visible = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(631, 349)
        Me.cmdDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(69, 28)
        Me.cmdDelete.TabIndex = 213
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdSearch
        '
        Me.cmdSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSearch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.ForeColor = System.Drawing.Color.Teal
        Me.cmdSearch.Image = CType(resources.GetObject("cmdSearch.Image"), System.Drawing.Image)
        Me.cmdSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSearch.Location = New System.Drawing.Point(406, 349)
        Me.cmdSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(154, 28)
        Me.cmdSearch.TabIndex = 212
        Me.cmdSearch.Text = "       &Roster Search"
        Me.cmdSearch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSearch.UseVisualStyleBackColor = False
        '
        'cmdSaveRoster
        '
        Me.cmdSaveRoster.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSaveRoster.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSaveRoster.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveRoster.ForeColor = System.Drawing.Color.Teal
        Me.cmdSaveRoster.Location = New System.Drawing.Point(561, 349)
        Me.cmdSaveRoster.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdSaveRoster.Name = "cmdSaveRoster"
        Me.cmdSaveRoster.Size = New System.Drawing.Size(69, 28)
        Me.cmdSaveRoster.TabIndex = 211
        Me.cmdSaveRoster.Text = "&Save"
        Me.cmdSaveRoster.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.TimeC)
        Me.Panel7.Controls.Add(Me.dateC)
        Me.Panel7.Controls.Add(Me.txtU)
        Me.Panel7.Location = New System.Drawing.Point(541, 284)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(229, 63)
        Me.Panel7.TabIndex = 210
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Teal
        Me.Label16.Location = New System.Drawing.Point(6, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 154
        Me.Label16.Text = "DateTime"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(15, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 153
        Me.Label17.Text = "User ID"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimeC
        '
        Me.TimeC.CustomFormat = "H:mm:ss"
        Me.TimeC.Enabled = False
        Me.TimeC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeC.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TimeC.Location = New System.Drawing.Point(156, 36)
        Me.TimeC.Name = "TimeC"
        Me.TimeC.Size = New System.Drawing.Size(65, 21)
        Me.TimeC.TabIndex = 152
        '
        'dateC
        '
        Me.dateC.CustomFormat = "dd-MMM-yyyy"
        Me.dateC.Enabled = False
        Me.dateC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateC.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateC.Location = New System.Drawing.Point(61, 36)
        Me.dateC.Name = "dateC"
        Me.dateC.Size = New System.Drawing.Size(94, 21)
        Me.dateC.TabIndex = 151
        '
        'txtU
        '
        Me.txtU.BackColor = System.Drawing.SystemColors.Control
        Me.txtU.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU.ForeColor = System.Drawing.Color.Maroon
        Me.txtU.Location = New System.Drawing.Point(61, 9)
        Me.txtU.Name = "txtU"
        Me.txtU.ReadOnly = True
        Me.txtU.Size = New System.Drawing.Size(160, 21)
        Me.txtU.TabIndex = 150
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.cmbNoWeeks)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.cmbTermDays)
        Me.Panel6.Controls.Add(Me.cmbMidTermDays)
        Me.Panel6.Controls.Add(Me.cmbHolidays)
        Me.Panel6.Controls.Add(Me.Label89)
        Me.Panel6.Controls.Add(Me.Label87)
        Me.Panel6.Location = New System.Drawing.Point(7, 250)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(284, 97)
        Me.Panel6.TabIndex = 178
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label21.Location = New System.Drawing.Point(148, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = "Term Days"
        '
        'cmbNoWeeks
        '
        Me.cmbNoWeeks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNoWeeks.Enabled = False
        Me.cmbNoWeeks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbNoWeeks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbNoWeeks.FormattingEnabled = True
        Me.cmbNoWeeks.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbNoWeeks.Location = New System.Drawing.Point(25, 24)
        Me.cmbNoWeeks.Name = "cmbNoWeeks"
        Me.cmbNoWeeks.Size = New System.Drawing.Size(109, 21)
        Me.cmbNoWeeks.TabIndex = 164
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label25.Location = New System.Drawing.Point(148, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.TabIndex = 158
        Me.Label25.Text = "Mid Term Days"
        '
        'cmbTermDays
        '
        Me.cmbTermDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermDays.Enabled = False
        Me.cmbTermDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTermDays.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbTermDays.FormattingEnabled = True
        Me.cmbTermDays.Items.AddRange(New Object() {"", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90"})
        Me.cmbTermDays.Location = New System.Drawing.Point(151, 60)
        Me.cmbTermDays.Name = "cmbTermDays"
        Me.cmbTermDays.Size = New System.Drawing.Size(108, 21)
        Me.cmbTermDays.TabIndex = 152
        '
        'cmbMidTermDays
        '
        Me.cmbMidTermDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMidTermDays.Enabled = False
        Me.cmbMidTermDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMidTermDays.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbMidTermDays.FormattingEnabled = True
        Me.cmbMidTermDays.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5"})
        Me.cmbMidTermDays.Location = New System.Drawing.Point(151, 24)
        Me.cmbMidTermDays.Name = "cmbMidTermDays"
        Me.cmbMidTermDays.Size = New System.Drawing.Size(108, 21)
        Me.cmbMidTermDays.TabIndex = 154
        '
        'cmbHolidays
        '
        Me.cmbHolidays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHolidays.Enabled = False
        Me.cmbHolidays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbHolidays.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbHolidays.FormattingEnabled = True
        Me.cmbHolidays.Items.AddRange(New Object() {"", "0", "1", "2", "3", "4", "5"})
        Me.cmbHolidays.Location = New System.Drawing.Point(25, 60)
        Me.cmbHolidays.Name = "cmbHolidays"
        Me.cmbHolidays.Size = New System.Drawing.Size(109, 21)
        Me.cmbHolidays.TabIndex = 162
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label89.Location = New System.Drawing.Point(24, 8)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(66, 13)
        Me.Label89.TabIndex = 165
        Me.Label89.Text = "Term Weeks"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label87.Location = New System.Drawing.Point(24, 45)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(47, 13)
        Me.Label87.TabIndex = 163
        Me.Label87.Text = "Holidays"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Controls.Add(Me.dateNextTerm)
        Me.Panel5.Controls.Add(Me.Label66)
        Me.Panel5.Controls.Add(Me.dateMidTermStart)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.dateTermEnd)
        Me.Panel5.Controls.Add(Me.dateTermStart)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Location = New System.Drawing.Point(7, 140)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(284, 109)
        Me.Panel5.TabIndex = 177
        '
        'dateNextTerm
        '
        Me.dateNextTerm.CustomFormat = "dd-MMM-yyyy"
        Me.dateNextTerm.Enabled = False
        Me.dateNextTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateNextTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateNextTerm.Location = New System.Drawing.Point(151, 71)
        Me.dateNextTerm.Name = "dateNextTerm"
        Me.dateNextTerm.Size = New System.Drawing.Size(108, 20)
        Me.dateNextTerm.TabIndex = 155
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label66.Location = New System.Drawing.Point(148, 56)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(91, 13)
        Me.Label66.TabIndex = 161
        Me.Label66.Text = "Next Term Begins"
        '
        'dateMidTermStart
        '
        Me.dateMidTermStart.CustomFormat = "dd-MMM-yyyy"
        Me.dateMidTermStart.Enabled = False
        Me.dateMidTermStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateMidTermStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateMidTermStart.Location = New System.Drawing.Point(151, 30)
        Me.dateMidTermStart.Name = "dateMidTermStart"
        Me.dateMidTermStart.Size = New System.Drawing.Size(108, 20)
        Me.dateMidTermStart.TabIndex = 153
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label22.Location = New System.Drawing.Point(148, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 13)
        Me.Label22.TabIndex = 159
        Me.Label22.Text = "Mid Term Start"
        '
        'dateTermEnd
        '
        Me.dateTermEnd.CustomFormat = "dd-MMM-yyyy"
        Me.dateTermEnd.Enabled = False
        Me.dateTermEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTermEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTermEnd.Location = New System.Drawing.Point(25, 71)
        Me.dateTermEnd.Name = "dateTermEnd"
        Me.dateTermEnd.Size = New System.Drawing.Size(109, 20)
        Me.dateTermEnd.TabIndex = 151
        '
        'dateTermStart
        '
        Me.dateTermStart.CustomFormat = "dd-MMM-yyyy"
        Me.dateTermStart.Enabled = False
        Me.dateTermStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTermStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTermStart.Location = New System.Drawing.Point(25, 30)
        Me.dateTermStart.Name = "dateTermStart"
        Me.dateTermStart.Size = New System.Drawing.Size(109, 20)
        Me.dateTermStart.TabIndex = 150
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label23.Location = New System.Drawing.Point(22, 15)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 13)
        Me.Label23.TabIndex = 156
        Me.Label23.Text = "Term Start"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label26.Location = New System.Drawing.Point(24, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 13)
        Me.Label26.TabIndex = 157
        Me.Label26.Text = "Term End"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.lblCount)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.txtTeachersOnDuty)
        Me.Panel4.Controls.Add(Me.dateWeekEnd)
        Me.Panel4.Controls.Add(Me.dateWeekStart)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.cmbLevel)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.cmbWeekNo)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.cmbSession)
        Me.Panel4.Location = New System.Drawing.Point(292, 29)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(248, 318)
        Me.Panel4.TabIndex = 176
        '
        'lblCount
        '
        Me.lblCount.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.lblCount.ForeColor = System.Drawing.Color.DarkCyan
        Me.lblCount.Location = New System.Drawing.Point(126, 202)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(103, 18)
        Me.lblCount.TabIndex = 223
        Me.lblCount.Text = "[...]"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label11.Location = New System.Drawing.Point(16, 140)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 18)
        Me.Label11.TabIndex = 222
        Me.Label11.Text = "Week Interval"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label8.Location = New System.Drawing.Point(16, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 18)
        Me.Label8.TabIndex = 221
        Me.Label8.Text = "Teachers On Duty"
        '
        'dateWeekEnd
        '
        Me.dateWeekEnd.CustomFormat = "dd-MMM-yyyy"
        Me.dateWeekEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateWeekEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateWeekEnd.Location = New System.Drawing.Point(126, 176)
        Me.dateWeekEnd.Name = "dateWeekEnd"
        Me.dateWeekEnd.Size = New System.Drawing.Size(103, 20)
        Me.dateWeekEnd.TabIndex = 218
        '
        'dateWeekStart
        '
        Me.dateWeekStart.CustomFormat = "dd-MMM-yyyy"
        Me.dateWeekStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateWeekStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateWeekStart.Location = New System.Drawing.Point(19, 176)
        Me.dateWeekStart.Name = "dateWeekStart"
        Me.dateWeekStart.Size = New System.Drawing.Size(103, 20)
        Me.dateWeekStart.TabIndex = 217
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label6.Location = New System.Drawing.Point(16, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 18)
        Me.Label6.TabIndex = 219
        Me.Label6.Text = "Start"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label7.Location = New System.Drawing.Point(123, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 18)
        Me.Label7.TabIndex = 220
        Me.Label7.Text = "End"
        '
        'cmbLevel
        '
        Me.cmbLevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbLevel.BackColor = System.Drawing.SystemColors.Control
        Me.cmbLevel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbLevel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLevel.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cmbLevel.FormattingEnabled = True
        Me.cmbLevel.Items.AddRange(New Object() {"", "School", "Upper Primary", "Lower Primary", "JHS", "SHS"})
        Me.cmbLevel.Location = New System.Drawing.Point(19, 26)
        Me.cmbLevel.Name = "cmbLevel"
        Me.cmbLevel.Size = New System.Drawing.Size(210, 24)
        Me.cmbLevel.TabIndex = 216
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label5.Location = New System.Drawing.Point(16, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 18)
        Me.Label5.TabIndex = 215
        Me.Label5.Text = "Level"
        '
        'cmbWeekNo
        '
        Me.cmbWeekNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbWeekNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmbWeekNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeekNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbWeekNo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWeekNo.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cmbWeekNo.FormattingEnabled = True
        Me.cmbWeekNo.Items.AddRange(New Object() {"", "Week One (1)", "Week Two (2)", "Week Three (3)", "Week Four (4)", "Week Five (5)", "Week Six (6)", "Week Seven (7)", "Week Eight (8)", "Week Nine (9)", "Week Ten (10)", "Week Eleven (11)", "Week Twelve (12)", "Week Thirteen (13)", "Week Fourteen (14)", "Week Fifteen (15)", "Week Sixteen (16)", "Week Seventeen (17)", "Week Eighteen (18)", "Week Nineteen (19)", "Week Twenty (20)", "Invalid Date Given"})
        Me.cmbWeekNo.Location = New System.Drawing.Point(19, 110)
        Me.cmbWeekNo.Name = "cmbWeekNo"
        Me.cmbWeekNo.Size = New System.Drawing.Size(210, 24)
        Me.cmbWeekNo.TabIndex = 214
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label37.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label37.Location = New System.Drawing.Point(16, 92)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(89, 18)
        Me.Label37.TabIndex = 213
        Me.Label37.Text = "Week Number"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label2.Location = New System.Drawing.Point(16, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 18)
        Me.Label2.TabIndex = 211
        Me.Label2.Text = "Session"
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
        Me.cmbSession.Location = New System.Drawing.Point(19, 68)
        Me.cmbSession.Name = "cmbSession"
        Me.cmbSession.Size = New System.Drawing.Size(210, 24)
        Me.cmbSession.TabIndex = 212
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.cmbAcademicYear)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.txtTermDatesID)
        Me.Panel3.Controls.Add(Me.cmbTerm)
        Me.Panel3.Controls.Add(Me.cmdLp)
        Me.Panel3.Location = New System.Drawing.Point(7, 29)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(284, 110)
        Me.Panel3.TabIndex = 175
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Teal
        Me.Label24.Location = New System.Drawing.Point(96, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 13)
        Me.Label24.TabIndex = 149
        Me.Label24.Text = "Term ID"
        '
        'txtTermDatesID
        '
        Me.txtTermDatesID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTermDatesID.ForeColor = System.Drawing.Color.Teal
        Me.txtTermDatesID.Location = New System.Drawing.Point(99, 32)
        Me.txtTermDatesID.MaxLength = 50
        Me.txtTermDatesID.Name = "txtTermDatesID"
        Me.txtTermDatesID.ReadOnly = True
        Me.txtTermDatesID.Size = New System.Drawing.Size(50, 21)
        Me.txtTermDatesID.TabIndex = 4
        '
        'cmdLp
        '
        Me.cmdLp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdLp.BackColor = System.Drawing.Color.White
        Me.cmdLp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLp.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLp.ForeColor = System.Drawing.Color.Maroon
        Me.cmdLp.Image = CType(resources.GetObject("cmdLp.Image"), System.Drawing.Image)
        Me.cmdLp.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdLp.Location = New System.Drawing.Point(25, 16)
        Me.cmdLp.Name = "cmdLp"
        Me.cmdLp.Size = New System.Drawing.Size(65, 74)
        Me.cmdLp.TabIndex = 1
        Me.cmdLp.Text = "&Choose" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Term"
        Me.cmdLp.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.cmdLp.UseVisualStyleBackColor = False
        '
        'frmDutyRoster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(787, 389)
        Me.ControlBox = False
        Me.Controls.Add(Me.sPanel)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDutyRoster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.sPanel.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents myConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents myCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents myDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents _Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents _Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents _DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ToolTipFeeMgt As System.Windows.Forms.ToolTip
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BS As System.Windows.Forms.BindingSource
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblExaminerID As System.Windows.Forms.Label
    Friend WithEvents cmdAddExaminer As System.Windows.Forms.Button
    Friend WithEvents picEmployee As System.Windows.Forms.PictureBox
    Friend WithEvents cmbSelectTeacher As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLov_teacher As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sPanel As System.Windows.Forms.Panel
    Friend WithEvents listboxTeachers As System.Windows.Forms.ListBox
    Friend WithEvents cmbMidTermDays As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmbHolidays As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents dateNextTerm As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents dateMidTermStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmbNoWeeks As System.Windows.Forms.ComboBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents dateTermEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateTermStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmbTermDays As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtTermDatesID As System.Windows.Forms.TextBox
    Friend WithEvents cmdLp As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TimeC As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateC As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents cmbWeekNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSession As System.Windows.Forms.ComboBox
    Friend WithEvents dateWeekEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateWeekStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTeachersOnDuty As System.Windows.Forms.TextBox
    Friend WithEvents cmdSaveRoster As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents cmdFindLp As System.Windows.Forms.Button
    Friend WithEvents cmbID As System.Windows.Forms.ComboBox
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents lblCur As System.Windows.Forms.Label
End Class
