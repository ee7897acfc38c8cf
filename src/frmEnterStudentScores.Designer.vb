<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnterStudentScores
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnterStudentScores))
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.v11DataSet = New System.Data.DataSet()
        Me.v11Connection = New System.Data.OleDb.OleDbConnection()
        Me.v11Command = New System.Data.OleDb.OleDbCommand()
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.myConnection = New System.Data.OleDb.OleDbConnection()
        Me.myCommand = New System.Data.OleDb.OleDbCommand()
        Me.myDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me._Connection = New System.Data.OleDb.OleDbConnection()
        Me._Command = New System.Data.OleDb.OleDbCommand()
        Me._DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.sPanel = New System.Windows.Forms.Panel()
        Me.cmdImportScores = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.panelScores = New System.Windows.Forms.Panel()
        Me.picStudent = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lblStudentName = New System.Windows.Forms.Label()
        Me.cmdLookupStudent = New System.Windows.Forms.Button()
        Me.cmbStudent = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lblScoreType = New System.Windows.Forms.Label()
        Me.cmbScoreType = New System.Windows.Forms.ComboBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lbl2nd = New System.Windows.Forms.Label()
        Me.txt2ndScore = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.cmdGetRaw = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblRealScore = New System.Windows.Forms.Label()
        Me.lblRawScore = New System.Windows.Forms.Label()
        Me.txtRealScore = New System.Windows.Forms.TextBox()
        Me.txtRawScore = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkIsSBA = New System.Windows.Forms.CheckBox()
        Me.picMinimizeForm = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSubjName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSubjCode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lblCur = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblTeacher = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdv = New System.Windows.Forms.Button()
        Me.cmdVerify = New System.Windows.Forms.Button()
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sPanel.SuspendLayout()
        Me.panelScores.SuspendLayout()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.Location = New System.Drawing.Point(486, 295)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(61, 26)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Menu
        Me.Label1.Location = New System.Drawing.Point(6, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "ENTER STUDENTS' SCORES"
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
        'sPanel
        '
        Me.sPanel.BackColor = System.Drawing.Color.CadetBlue
        Me.sPanel.Controls.Add(Me.cmdImportScores)
        Me.sPanel.Controls.Add(Me.cmdNext)
        Me.sPanel.Controls.Add(Me.panelScores)
        Me.sPanel.Controls.Add(Me.cmdBack)
        Me.sPanel.Controls.Add(Me.Panel1)
        Me.sPanel.Controls.Add(Me.cmdClose)
        Me.sPanel.Controls.Add(Me.lblCur)
        Me.sPanel.Controls.Add(Me.Panel17)
        Me.sPanel.Controls.Add(Me.Label1)
        Me.sPanel.Location = New System.Drawing.Point(144, 70)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(550, 325)
        Me.sPanel.TabIndex = 102
        '
        'cmdImportScores
        '
        Me.cmdImportScores.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImportScores.BackColor = System.Drawing.Color.Silver
        Me.cmdImportScores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImportScores.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdImportScores.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdImportScores.Location = New System.Drawing.Point(3, 295)
        Me.cmdImportScores.Name = "cmdImportScores"
        Me.cmdImportScores.Size = New System.Drawing.Size(98, 26)
        Me.cmdImportScores.TabIndex = 211
        Me.cmdImportScores.Text = "&Import Scores"
        Me.cmdImportScores.UseVisualStyleBackColor = False
        Me.cmdImportScores.Visible = False
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdNext.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdNext.Location = New System.Drawing.Point(361, 295)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(125, 26)
        Me.cmdNext.TabIndex = 1
        Me.cmdNext.Text = "&Next Student |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'panelScores
        '
        Me.panelScores.BackColor = System.Drawing.Color.LightSteelBlue
        Me.panelScores.Controls.Add(Me.picStudent)
        Me.panelScores.Controls.Add(Me.Panel10)
        Me.panelScores.Controls.Add(Me.Panel5)
        Me.panelScores.Controls.Add(Me.Panel9)
        Me.panelScores.Controls.Add(Me.Panel8)
        Me.panelScores.Controls.Add(Me.Panel3)
        Me.panelScores.Controls.Add(Me.Panel7)
        Me.panelScores.Controls.Add(Me.Panel2)
        Me.panelScores.Location = New System.Drawing.Point(2, 157)
        Me.panelScores.Name = "panelScores"
        Me.panelScores.Size = New System.Drawing.Size(546, 135)
        Me.panelScores.TabIndex = 210
        Me.panelScores.Visible = False
        '
        'picStudent
        '
        Me.picStudent.BackColor = System.Drawing.Color.Silver
        Me.picStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStudent.Image = CType(resources.GetObject("picStudent.Image"), System.Drawing.Image)
        Me.picStudent.InitialImage = CType(resources.GetObject("picStudent.InitialImage"), System.Drawing.Image)
        Me.picStudent.Location = New System.Drawing.Point(7, 6)
        Me.picStudent.Name = "picStudent"
        Me.picStudent.Size = New System.Drawing.Size(105, 123)
        Me.picStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudent.TabIndex = 152
        Me.picStudent.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Lavender
        Me.Panel10.Controls.Add(Me.Button3)
        Me.Panel10.Controls.Add(Me.lblStudentName)
        Me.Panel10.Controls.Add(Me.cmdLookupStudent)
        Me.Panel10.Controls.Add(Me.cmbStudent)
        Me.Panel10.Location = New System.Drawing.Point(278, 8)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(264, 51)
        Me.Panel10.TabIndex = 163
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Teal
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(51, 43)
        Me.Button3.TabIndex = 158
        Me.Button3.UseVisualStyleBackColor = False
        '
        'lblStudentName
        '
        Me.lblStudentName.AutoSize = True
        Me.lblStudentName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStudentName.ForeColor = System.Drawing.Color.Maroon
        Me.lblStudentName.Location = New System.Drawing.Point(57, 31)
        Me.lblStudentName.Name = "lblStudentName"
        Me.lblStudentName.Size = New System.Drawing.Size(87, 14)
        Me.lblStudentName.TabIndex = 157
        Me.lblStudentName.Text = "Student Name"
        Me.lblStudentName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdLookupStudent
        '
        Me.cmdLookupStudent.BackColor = System.Drawing.Color.White
        Me.cmdLookupStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupStudent.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupStudent.Image = CType(resources.GetObject("cmdLookupStudent.Image"), System.Drawing.Image)
        Me.cmdLookupStudent.Location = New System.Drawing.Point(231, 8)
        Me.cmdLookupStudent.Name = "cmdLookupStudent"
        Me.cmdLookupStudent.Size = New System.Drawing.Size(25, 22)
        Me.cmdLookupStudent.TabIndex = 22
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupStudent, "Find Students")
        Me.cmdLookupStudent.UseVisualStyleBackColor = False
        '
        'cmbStudent
        '
        Me.cmbStudent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStudent.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStudent.FormattingEnabled = True
        Me.cmbStudent.Location = New System.Drawing.Point(60, 8)
        Me.cmbStudent.Name = "cmbStudent"
        Me.cmbStudent.Size = New System.Drawing.Size(168, 22)
        Me.cmbStudent.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Location = New System.Drawing.Point(282, 8)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(235, 51)
        Me.Panel5.TabIndex = 163
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(174, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Student"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Lavender
        Me.Panel9.Controls.Add(Me.lblScoreType)
        Me.Panel9.Controls.Add(Me.cmbScoreType)
        Me.Panel9.Location = New System.Drawing.Point(119, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(153, 51)
        Me.Panel9.TabIndex = 162
        '
        'lblScoreType
        '
        Me.lblScoreType.AutoSize = True
        Me.lblScoreType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScoreType.ForeColor = System.Drawing.Color.Maroon
        Me.lblScoreType.Location = New System.Drawing.Point(5, 33)
        Me.lblScoreType.Name = "lblScoreType"
        Me.lblScoreType.Size = New System.Drawing.Size(108, 13)
        Me.lblScoreType.TabIndex = 156
        Me.lblScoreType.Text = "Select Score Type"
        Me.lblScoreType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbScoreType
        '
        Me.cmbScoreType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbScoreType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScoreType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbScoreType.FormattingEnabled = True
        Me.cmbScoreType.Items.AddRange(New Object() {"Class Score", "Exams Score", "Select Score Type"})
        Me.cmbScoreType.Location = New System.Drawing.Point(8, 9)
        Me.cmbScoreType.Name = "cmbScoreType"
        Me.cmbScoreType.Size = New System.Drawing.Size(137, 22)
        Me.cmbScoreType.TabIndex = 155
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Lavender
        Me.Panel8.Controls.Add(Me.Panel4)
        Me.Panel8.Controls.Add(Me.cmdGetRaw)
        Me.Panel8.Controls.Add(Me.cmdSave)
        Me.Panel8.Controls.Add(Me.lblRealScore)
        Me.Panel8.Controls.Add(Me.lblRawScore)
        Me.Panel8.Controls.Add(Me.txtRealScore)
        Me.Panel8.Controls.Add(Me.txtRawScore)
        Me.Panel8.Location = New System.Drawing.Point(119, 65)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(423, 61)
        Me.Panel8.TabIndex = 161
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel4.Controls.Add(Me.lbl2nd)
        Me.Panel4.Controls.Add(Me.txt2ndScore)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.txtTotal)
        Me.Panel4.Location = New System.Drawing.Point(159, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(195, 53)
        Me.Panel4.TabIndex = 169
        '
        'lbl2nd
        '
        Me.lbl2nd.AutoSize = True
        Me.lbl2nd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2nd.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.lbl2nd.Location = New System.Drawing.Point(5, 2)
        Me.lbl2nd.Name = "lbl2nd"
        Me.lbl2nd.Size = New System.Drawing.Size(89, 13)
        Me.lbl2nd.TabIndex = 168
        Me.lbl2nd.Text = "2nd Score (50%)"
        Me.lbl2nd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt2ndScore
        '
        Me.txt2ndScore.BackColor = System.Drawing.Color.AliceBlue
        Me.txt2ndScore.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2ndScore.ForeColor = System.Drawing.Color.Maroon
        Me.txt2ndScore.Location = New System.Drawing.Point(6, 19)
        Me.txt2ndScore.Name = "txt2ndScore"
        Me.txt2ndScore.ReadOnly = True
        Me.txt2ndScore.Size = New System.Drawing.Size(87, 27)
        Me.txt2ndScore.TabIndex = 167
        Me.txt2ndScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label15.Location = New System.Drawing.Point(108, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 13)
        Me.Label15.TabIndex = 166
        Me.Label15.Text = "Total (100%)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotal.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.Color.Maroon
        Me.txtTotal.Location = New System.Drawing.Point(100, 19)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(87, 27)
        Me.txtTotal.TabIndex = 165
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGetRaw
        '
        Me.cmdGetRaw.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGetRaw.BackColor = System.Drawing.Color.White
        Me.cmdGetRaw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGetRaw.ForeColor = System.Drawing.Color.Teal
        Me.cmdGetRaw.Image = CType(resources.GetObject("cmdGetRaw.Image"), System.Drawing.Image)
        Me.cmdGetRaw.Location = New System.Drawing.Point(69, 24)
        Me.cmdGetRaw.Name = "cmdGetRaw"
        Me.cmdGetRaw.Size = New System.Drawing.Size(15, 27)
        Me.cmdGetRaw.TabIndex = 164
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdGetRaw, "Convert Real Score to Raw Score")
        Me.cmdGetRaw.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.Lavender
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Snow
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.Location = New System.Drawing.Point(367, 6)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(51, 48)
        Me.cmdSave.TabIndex = 163
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdSave, "Save Score")
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'lblRealScore
        '
        Me.lblRealScore.AutoSize = True
        Me.lblRealScore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRealScore.ForeColor = System.Drawing.Color.Maroon
        Me.lblRealScore.Location = New System.Drawing.Point(84, 8)
        Me.lblRealScore.Name = "lblRealScore"
        Me.lblRealScore.Size = New System.Drawing.Size(62, 13)
        Me.lblRealScore.TabIndex = 162
        Me.lblRealScore.Text = "Real (50%)"
        Me.lblRealScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRawScore
        '
        Me.lblRawScore.AutoSize = True
        Me.lblRawScore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRawScore.ForeColor = System.Drawing.Color.Maroon
        Me.lblRawScore.Location = New System.Drawing.Point(5, 8)
        Me.lblRawScore.Name = "lblRawScore"
        Me.lblRawScore.Size = New System.Drawing.Size(68, 13)
        Me.lblRawScore.TabIndex = 161
        Me.lblRawScore.Text = "Raw (100%)"
        Me.lblRawScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRealScore
        '
        Me.txtRealScore.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtRealScore.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRealScore.ForeColor = System.Drawing.Color.Maroon
        Me.txtRealScore.Location = New System.Drawing.Point(85, 24)
        Me.txtRealScore.Name = "txtRealScore"
        Me.txtRealScore.ReadOnly = True
        Me.txtRealScore.Size = New System.Drawing.Size(59, 27)
        Me.txtRealScore.TabIndex = 159
        '
        'txtRawScore
        '
        Me.txtRawScore.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRawScore.ForeColor = System.Drawing.Color.Maroon
        Me.txtRawScore.Location = New System.Drawing.Point(7, 24)
        Me.txtRawScore.Name = "txtRawScore"
        Me.txtRawScore.ReadOnly = True
        Me.txtRawScore.Size = New System.Drawing.Size(61, 27)
        Me.txtRawScore.TabIndex = 158
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Info
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(123, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(123, 51)
        Me.Panel3.TabIndex = 162
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(5, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "SCORE TYPE"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel7.Location = New System.Drawing.Point(4, 8)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(111, 120)
        Me.Panel7.TabIndex = 154
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Snow
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(123, 65)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(395, 61)
        Me.Panel2.TabIndex = 161
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(134, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "Real"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(50, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "Raw"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(6, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 160
        Me.Label10.Text = "SCORE"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBack.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdBack.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdBack.Location = New System.Drawing.Point(236, 295)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(125, 26)
        Me.cmdBack.TabIndex = 0
        Me.cmdBack.Text = "<| &Previous Student"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.chkIsSBA)
        Me.Panel1.Controls.Add(Me.picMinimizeForm)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtSubjName)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtSubjCode)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(2, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(546, 62)
        Me.Panel1.TabIndex = 209
        '
        'chkIsSBA
        '
        Me.chkIsSBA.AutoSize = True
        Me.chkIsSBA.Enabled = False
        Me.chkIsSBA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsSBA.ForeColor = System.Drawing.Color.Purple
        Me.chkIsSBA.Location = New System.Drawing.Point(119, 44)
        Me.chkIsSBA.Name = "chkIsSBA"
        Me.chkIsSBA.Size = New System.Drawing.Size(86, 17)
        Me.chkIsSBA.TabIndex = 186
        Me.chkIsSBA.Text = "SBA Enabled"
        Me.chkIsSBA.UseVisualStyleBackColor = True
        '
        'picMinimizeForm
        '
        Me.picMinimizeForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picMinimizeForm.Image = CType(resources.GetObject("picMinimizeForm.Image"), System.Drawing.Image)
        Me.picMinimizeForm.Location = New System.Drawing.Point(492, 11)
        Me.picMinimizeForm.Name = "picMinimizeForm"
        Me.picMinimizeForm.Size = New System.Drawing.Size(44, 43)
        Me.picMinimizeForm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimizeForm.TabIndex = 161
        Me.picMinimizeForm.TabStop = False
        Me.picMinimizeForm.Tag = ""
        Me.ToolTipFeeMgt.SetToolTip(Me.picMinimizeForm, "Minimize and show desktop")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(188, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 160
        Me.Label8.Text = "Name"
        '
        'txtSubjName
        '
        Me.txtSubjName.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjName.Location = New System.Drawing.Point(225, 20)
        Me.txtSubjName.Name = "txtSubjName"
        Me.txtSubjName.ReadOnly = True
        Me.txtSubjName.Size = New System.Drawing.Size(261, 20)
        Me.txtSubjName.TabIndex = 159
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(81, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Code"
        '
        'txtSubjCode
        '
        Me.txtSubjCode.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjCode.Location = New System.Drawing.Point(119, 20)
        Me.txtSubjCode.Name = "txtSubjCode"
        Me.txtSubjCode.ReadOnly = True
        Me.txtSubjCode.Size = New System.Drawing.Size(67, 20)
        Me.txtSubjCode.TabIndex = 157
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(81, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "SUBJECT"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Teal
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 53)
        Me.Button2.TabIndex = 7
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lblCur
        '
        Me.lblCur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCur.ForeColor = System.Drawing.Color.Transparent
        Me.lblCur.Location = New System.Drawing.Point(208, 11)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(335, 16)
        Me.lblCur.TabIndex = 207
        Me.lblCur.Text = "... record"
        Me.lblCur.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel17.Controls.Add(Me.lblTeacher)
        Me.Panel17.Controls.Add(Me.lblResult)
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Controls.Add(Me.txtPassword)
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Controls.Add(Me.Button1)
        Me.Panel17.Controls.Add(Me.cmdv)
        Me.Panel17.Controls.Add(Me.cmdVerify)
        Me.Panel17.Location = New System.Drawing.Point(2, 94)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(546, 62)
        Me.Panel17.TabIndex = 208
        '
        'lblTeacher
        '
        Me.lblTeacher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTeacher.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeacher.ForeColor = System.Drawing.Color.Purple
        Me.lblTeacher.Location = New System.Drawing.Point(189, 3)
        Me.lblTeacher.Name = "lblTeacher"
        Me.lblTeacher.Size = New System.Drawing.Size(291, 16)
        Me.lblTeacher.TabIndex = 162
        Me.lblTeacher.Text = "Teacher Name"
        Me.lblTeacher.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblResult
        '
        Me.lblResult.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblResult.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Maroon
        Me.lblResult.Location = New System.Drawing.Point(383, 43)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(98, 16)
        Me.lblResult.TabIndex = 161
        Me.lblResult.Text = "..."
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(80, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 160
        Me.Label4.Text = "Enter Password to continue"
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.ForeColor = System.Drawing.Color.Maroon
        Me.txtPassword.Location = New System.Drawing.Point(225, 23)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(141, 20)
        Me.txtPassword.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(81, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 157
        Me.Label3.Text = "VERIFICATION"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Teal
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 53)
        Me.Button1.TabIndex = 8
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmdv
        '
        Me.cmdv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdv.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdv.ForeColor = System.Drawing.Color.Teal
        Me.cmdv.Image = CType(resources.GetObject("cmdv.Image"), System.Drawing.Image)
        Me.cmdv.Location = New System.Drawing.Point(484, 4)
        Me.cmdv.Name = "cmdv"
        Me.cmdv.Size = New System.Drawing.Size(58, 54)
        Me.cmdv.TabIndex = 7
        Me.cmdv.UseVisualStyleBackColor = False
        '
        'cmdVerify
        '
        Me.cmdVerify.BackColor = System.Drawing.Color.White
        Me.cmdVerify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdVerify.ForeColor = System.Drawing.Color.Teal
        Me.cmdVerify.Image = CType(resources.GetObject("cmdVerify.Image"), System.Drawing.Image)
        Me.cmdVerify.Location = New System.Drawing.Point(370, 23)
        Me.cmdVerify.Name = "cmdVerify"
        Me.cmdVerify.Size = New System.Drawing.Size(26, 20)
        Me.cmdVerify.TabIndex = 1
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdVerify, "Submit Password")
        Me.cmdVerify.UseVisualStyleBackColor = False
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
        '
        'frmEnterStudentScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImage = My.Resources.Resources._13
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(855, 491)
        Me.ControlBox = False
        Me.Controls.Add(Me.sPanel)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnterStudentScores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sPanel.ResumeLayout(False)
        Me.panelScores.ResumeLayout(False)
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Friend WithEvents sPanel As System.Windows.Forms.Panel
    Friend WithEvents ToolTipFeeMgt As System.Windows.Forms.ToolTip
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents cmdVerify As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents panelScores As System.Windows.Forms.Panel
    Friend WithEvents cmdv As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSubjName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSubjCode As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblStudentName As System.Windows.Forms.Label
    Friend WithEvents cmdLookupStudent As System.Windows.Forms.Button
    Friend WithEvents cmbStudent As System.Windows.Forms.ComboBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblScoreType As System.Windows.Forms.Label
    Friend WithEvents cmbScoreType As System.Windows.Forms.ComboBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents cmdGetRaw As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lblRealScore As System.Windows.Forms.Label
    Friend WithEvents lblRawScore As System.Windows.Forms.Label
    Friend WithEvents txtRealScore As System.Windows.Forms.TextBox
    Friend WithEvents txtRawScore As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents picStudent As System.Windows.Forms.PictureBox
    Friend WithEvents lblTeacher As System.Windows.Forms.Label
    Friend WithEvents cmdImportScores As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl2nd As System.Windows.Forms.Label
    Friend WithEvents txt2ndScore As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents picMinimizeForm As System.Windows.Forms.PictureBox
    Friend WithEvents chkIsSBA As System.Windows.Forms.CheckBox
End Class
