<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSubjTeacher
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSubjTeacher))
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
        Me.dgviewer = New System.Windows.Forms.DataGrid
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.picEmployee = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdAddSubjectTeacher = New System.Windows.Forms.Button
        Me.lbSubjID = New System.Windows.Forms.ListBox
        Me.cmdAddSubject = New System.Windows.Forms.Button
        Me.lbSubjName = New System.Windows.Forms.ListBox
        Me.cmbSelectSubj = New System.Windows.Forms.ComboBox
        Me.lblSelectSubject = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblSubjTeacherID = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.cmbSubjTeacher = New System.Windows.Forms.ComboBox
        Me.cmdLov_teacher = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblCur = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.cmbAlias = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.dateStartTerm = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.lblTerm = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.cmbTermCode = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmdLookupTerm = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.DarkGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Maroon
        Me.cmdClose.Location = New System.Drawing.Point(778, 444)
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
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(6, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "SUBJECT TEACHERS"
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
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.dgviewer)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.lblCur)
        Me.Panel4.Controls.Add(Me.Panel17)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(6, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(833, 432)
        Me.Panel4.TabIndex = 102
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
        Me.dgviewer.CaptionBackColor = System.Drawing.Color.SteelBlue
        Me.dgviewer.CaptionForeColor = System.Drawing.Color.MintCream
        Me.dgviewer.CaptionText = "Subject Teachers"
        Me.dgviewer.DataMember = ""
        Me.dgviewer.FlatMode = True
        Me.dgviewer.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgviewer.ForeColor = System.Drawing.Color.Maroon
        Me.dgviewer.GridLineColor = System.Drawing.Color.DimGray
        Me.dgviewer.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgviewer.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dgviewer.HeaderForeColor = System.Drawing.Color.White
        Me.dgviewer.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.Location = New System.Drawing.Point(10, 256)
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgviewer.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgviewer.PreferredColumnWidth = 50
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeaderWidth = 5
        Me.dgviewer.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgviewer.SelectionForeColor = System.Drawing.Color.White
        Me.dgviewer.Size = New System.Drawing.Size(812, 166)
        Me.dgviewer.TabIndex = 119
        Me.ToolTipFeeMgt.SetToolTip(Me.dgviewer, "Remove a row by clicking and clicking on the Remove button")
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel6.Controls.Add(Me.picEmployee)
        Me.Panel6.Location = New System.Drawing.Point(749, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(84, 93)
        Me.Panel6.TabIndex = 154
        '
        'picEmployee
        '
        Me.picEmployee.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picEmployee.BackColor = System.Drawing.Color.Silver
        Me.picEmployee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picEmployee.Image = My.Resources.Resources.male
        Me.picEmployee.InitialImage = CType(resources.GetObject("picEmployee.InitialImage"), System.Drawing.Image)
        Me.picEmployee.Location = New System.Drawing.Point(4, 0)
        Me.picEmployee.Name = "picEmployee"
        Me.picEmployee.Size = New System.Drawing.Size(80, 89)
        Me.picEmployee.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEmployee.TabIndex = 152
        Me.picEmployee.TabStop = False
        Me.ToolTipFeeMgt.SetToolTip(Me.picEmployee, "Click to select employee picture")
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cmdAddSubjectTeacher)
        Me.Panel2.Controls.Add(Me.lbSubjID)
        Me.Panel2.Controls.Add(Me.cmdAddSubject)
        Me.Panel2.Controls.Add(Me.lbSubjName)
        Me.Panel2.Controls.Add(Me.cmbSelectSubj)
        Me.Panel2.Controls.Add(Me.lblSelectSubject)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Location = New System.Drawing.Point(10, 168)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(812, 82)
        Me.Panel2.TabIndex = 210
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(406, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Subject"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(354, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "ID"
        '
        'cmdAddSubjectTeacher
        '
        Me.cmdAddSubjectTeacher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAddSubjectTeacher.BackColor = System.Drawing.Color.White
        Me.cmdAddSubjectTeacher.ForeColor = System.Drawing.Color.Teal
        Me.cmdAddSubjectTeacher.Image = CType(resources.GetObject("cmdAddSubjectTeacher.Image"), System.Drawing.Image)
        Me.cmdAddSubjectTeacher.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdAddSubjectTeacher.Location = New System.Drawing.Point(750, 8)
        Me.cmdAddSubjectTeacher.Name = "cmdAddSubjectTeacher"
        Me.cmdAddSubjectTeacher.Size = New System.Drawing.Size(54, 65)
        Me.cmdAddSubjectTeacher.TabIndex = 14
        Me.cmdAddSubjectTeacher.Text = "Assign"
        Me.cmdAddSubjectTeacher.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAddSubjectTeacher, "Assign these Subjects to Teacher")
        Me.cmdAddSubjectTeacher.UseVisualStyleBackColor = False
        '
        'lbSubjID
        '
        Me.lbSubjID.BackColor = System.Drawing.Color.Gainsboro
        Me.lbSubjID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbSubjID.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSubjID.ForeColor = System.Drawing.Color.DarkCyan
        Me.lbSubjID.FormattingEnabled = True
        Me.lbSubjID.ItemHeight = 16
        Me.lbSubjID.Location = New System.Drawing.Point(357, 25)
        Me.lbSubjID.Name = "lbSubjID"
        Me.lbSubjID.Size = New System.Drawing.Size(49, 48)
        Me.lbSubjID.TabIndex = 13
        Me.ToolTipFeeMgt.SetToolTip(Me.lbSubjID, "Double-click to remove subject")
        '
        'cmdAddSubject
        '
        Me.cmdAddSubject.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdAddSubject.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAddSubject.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddSubject.ForeColor = System.Drawing.Color.Teal
        Me.cmdAddSubject.Location = New System.Drawing.Point(231, 49)
        Me.cmdAddSubject.Name = "cmdAddSubject"
        Me.cmdAddSubject.Size = New System.Drawing.Size(120, 24)
        Me.cmdAddSubject.TabIndex = 12
        Me.cmdAddSubject.Text = "&Add Subject >>"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAddSubject, "Add Subject")
        Me.cmdAddSubject.UseVisualStyleBackColor = False
        '
        'lbSubjName
        '
        Me.lbSubjName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSubjName.BackColor = System.Drawing.Color.Gainsboro
        Me.lbSubjName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbSubjName.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSubjName.ForeColor = System.Drawing.Color.DarkCyan
        Me.lbSubjName.FormattingEnabled = True
        Me.lbSubjName.ItemHeight = 16
        Me.lbSubjName.Location = New System.Drawing.Point(409, 25)
        Me.lbSubjName.Name = "lbSubjName"
        Me.lbSubjName.Size = New System.Drawing.Size(335, 48)
        Me.lbSubjName.TabIndex = 11
        '
        'cmbSelectSubj
        '
        Me.cmbSelectSubj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectSubj.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectSubj.FormattingEnabled = True
        Me.cmbSelectSubj.Location = New System.Drawing.Point(60, 23)
        Me.cmbSelectSubj.Name = "cmbSelectSubj"
        Me.cmbSelectSubj.Size = New System.Drawing.Size(291, 24)
        Me.cmbSelectSubj.TabIndex = 10
        '
        'lblSelectSubject
        '
        Me.lblSelectSubject.AutoSize = True
        Me.lblSelectSubject.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectSubject.ForeColor = System.Drawing.Color.Maroon
        Me.lblSelectSubject.Location = New System.Drawing.Point(58, 7)
        Me.lblSelectSubject.Name = "lblSelectSubject"
        Me.lblSelectSubject.Size = New System.Drawing.Size(87, 16)
        Me.lblSelectSubject.TabIndex = 9
        Me.lblSelectSubject.Text = "Select Subject"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Teal
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(53, 74)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.lblSubjTeacherID)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.cmbSubjTeacher)
        Me.Panel1.Controls.Add(Me.cmdLov_teacher)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Location = New System.Drawing.Point(10, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(736, 62)
        Me.Panel1.TabIndex = 209
        '
        'lblSubjTeacherID
        '
        Me.lblSubjTeacherID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubjTeacherID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjTeacherID.ForeColor = System.Drawing.Color.Maroon
        Me.lblSubjTeacherID.Location = New System.Drawing.Point(546, 46)
        Me.lblSubjTeacherID.Name = "lblSubjTeacherID"
        Me.lblSubjTeacherID.Size = New System.Drawing.Size(187, 13)
        Me.lblSubjTeacherID.TabIndex = 155
        Me.lblSubjTeacherID.Text = "..."
        Me.lblSubjTeacherID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Teal
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(53, 53)
        Me.Button2.TabIndex = 7
        Me.Button2.UseVisualStyleBackColor = False
        '
        'cmbSubjTeacher
        '
        Me.cmbSubjTeacher.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSubjTeacher.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSubjTeacher.FormattingEnabled = True
        Me.cmbSubjTeacher.Location = New System.Drawing.Point(60, 26)
        Me.cmbSubjTeacher.Name = "cmbSubjTeacher"
        Me.cmbSubjTeacher.Size = New System.Drawing.Size(206, 24)
        Me.cmbSubjTeacher.TabIndex = 0
        Me.ToolTipFeeMgt.SetToolTip(Me.cmbSubjTeacher, "Locked employees cannot be displayed here")
        '
        'cmdLov_teacher
        '
        Me.cmdLov_teacher.BackColor = System.Drawing.Color.White
        Me.cmdLov_teacher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLov_teacher.ForeColor = System.Drawing.Color.Teal
        Me.cmdLov_teacher.Image = CType(resources.GetObject("cmdLov_teacher.Image"), System.Drawing.Image)
        Me.cmdLov_teacher.Location = New System.Drawing.Point(267, 26)
        Me.cmdLov_teacher.Name = "cmdLov_teacher"
        Me.cmdLov_teacher.Size = New System.Drawing.Size(26, 24)
        Me.cmdLov_teacher.TabIndex = 1
        Me.cmdLov_teacher.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(58, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Select Teacher"
        '
        'lblCur
        '
        Me.lblCur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCur.ForeColor = System.Drawing.Color.Teal
        Me.lblCur.Location = New System.Drawing.Point(311, 12)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(439, 16)
        Me.lblCur.TabIndex = 207
        Me.lblCur.Text = "... record"
        Me.lblCur.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BackColor = System.Drawing.Color.Lavender
        Me.Panel17.Controls.Add(Me.cmbAlias)
        Me.Panel17.Controls.Add(Me.Label8)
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
        Me.Panel17.Controls.Add(Me.Label6)
        Me.Panel17.Location = New System.Drawing.Point(10, 100)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(812, 62)
        Me.Panel17.TabIndex = 208
        '
        'cmbAlias
        '
        Me.cmbAlias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAlias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlias.Enabled = False
        Me.cmbAlias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlias.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAlias.FormattingEnabled = True
        Me.cmbAlias.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbAlias.Location = New System.Drawing.Point(485, 26)
        Me.cmbAlias.Name = "cmbAlias"
        Me.cmbAlias.Size = New System.Drawing.Size(106, 21)
        Me.cmbAlias.TabIndex = 27
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(484, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Alias"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(204, 8)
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
        Me.cmbAcademicYear.Location = New System.Drawing.Point(205, 26)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(91, 21)
        Me.cmbAcademicYear.TabIndex = 24
        '
        'dateStartTerm
        '
        Me.dateStartTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateStartTerm.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateStartTerm.CustomFormat = "dd-MMM-yyyy"
        Me.dateStartTerm.Enabled = False
        Me.dateStartTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateStartTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateStartTerm.Location = New System.Drawing.Point(703, 26)
        Me.dateStartTerm.Name = "dateStartTerm"
        Me.dateStartTerm.Size = New System.Drawing.Size(105, 21)
        Me.dateStartTerm.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(700, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "This term begins"
        '
        'cmbClass
        '
        Me.cmbClass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClass.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(298, 26)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(184, 21)
        Me.cmbClass.TabIndex = 21
        '
        'lblTerm
        '
        Me.lblTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTerm.AutoSize = True
        Me.lblTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerm.ForeColor = System.Drawing.Color.Maroon
        Me.lblTerm.Location = New System.Drawing.Point(592, 8)
        Me.lblTerm.Name = "lblTerm"
        Me.lblTerm.Size = New System.Drawing.Size(31, 13)
        Me.lblTerm.TabIndex = 20
        Me.lblTerm.Text = "Term"
        Me.ToolTipFeeMgt.SetToolTip(Me.lblTerm, "Click here to see full Term")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lavender
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Teal
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 53)
        Me.Button1.TabIndex = 7
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmbTerm
        '
        Me.cmbTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 13
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(594, 26)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(108, 21)
        Me.cmbTerm.TabIndex = 19
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(60, 26)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(114, 21)
        Me.cmbTermCode.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(297, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 13)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Class"
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.White
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Image = CType(resources.GetObject("cmdLookupTerm.Image"), System.Drawing.Image)
        Me.cmdLookupTerm.Location = New System.Drawing.Point(177, 25)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(26, 22)
        Me.cmdLookupTerm.TabIndex = 1
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(58, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Select Term"
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.BackColor = System.Drawing.Color.Silver
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdNext.ForeColor = System.Drawing.Color.Maroon
        Me.cmdNext.Location = New System.Drawing.Point(645, 444)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(61, 26)
        Me.cmdNext.TabIndex = 1
        Me.cmdNext.Text = "&Next |>"
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBack.BackColor = System.Drawing.Color.Silver
        Me.cmdBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBack.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdBack.ForeColor = System.Drawing.Color.Maroon
        Me.cmdBack.Location = New System.Drawing.Point(583, 444)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(61, 26)
        Me.cmdBack.TabIndex = 0
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'cmdRemove
        '
        Me.cmdRemove.BackColor = System.Drawing.Color.Silver
        Me.cmdRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRemove.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdRemove.ForeColor = System.Drawing.Color.Maroon
        Me.cmdRemove.Location = New System.Drawing.Point(713, 444)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(61, 26)
        Me.cmdRemove.TabIndex = 134
        Me.cmdRemove.Text = "&Remove"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdRemove, "Click to remove selected subject from list")
        Me.cmdRemove.UseVisualStyleBackColor = False
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
        '
        'frmSubjTeacher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(845, 475)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdRemove)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSubjTeacher"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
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
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ToolTipFeeMgt As System.Windows.Forms.ToolTip
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents dateStartTerm As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents lblTerm As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTermCode As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupTerm As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmbSubjTeacher As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLov_teacher As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents picEmployee As System.Windows.Forms.PictureBox
    Friend WithEvents lblSubjTeacherID As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblSelectSubject As System.Windows.Forms.Label
    Friend WithEvents cmdAddSubject As System.Windows.Forms.Button
    Friend WithEvents lbSubjName As System.Windows.Forms.ListBox
    Friend WithEvents cmbSelectSubj As System.Windows.Forms.ComboBox
    Friend WithEvents lbSubjID As System.Windows.Forms.ListBox
    Friend WithEvents dgviewer As System.Windows.Forms.DataGrid
    Friend WithEvents cmdAddSubjectTeacher As System.Windows.Forms.Button
    Friend WithEvents cmdRemove As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbAlias As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
