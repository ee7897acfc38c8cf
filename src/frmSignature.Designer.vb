<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSignature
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSignature))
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
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dateStartTerm = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbAlias = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbTerm = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbClass = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblCur = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtClassMaster = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtHeadMaster = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbTermCode = New System.Windows.Forms.ComboBox()
        Me.cmdLookupTerm = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.picElectronicSign = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.picElectronicSign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.DarkGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Maroon
        Me.cmdClose.Location = New System.Drawing.Point(251, 514)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(54, 26)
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
        Me.Label1.Text = "Electronic Signing"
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
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.lblCur)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Panel17)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(6, 7)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(299, 502)
        Me.Panel4.TabIndex = 102
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.dateStartTerm)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.cmbAlias)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.cmbAcademicYear)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.cmbTerm)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.cmbClass)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Location = New System.Drawing.Point(10, 94)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(276, 119)
        Me.Panel2.TabIndex = 210
        '
        'dateStartTerm
        '
        Me.dateStartTerm.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateStartTerm.CustomFormat = "dd-MMM-yyyy"
        Me.dateStartTerm.Enabled = False
        Me.dateStartTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateStartTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateStartTerm.Location = New System.Drawing.Point(162, 18)
        Me.dateStartTerm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dateStartTerm.Name = "dateStartTerm"
        Me.dateStartTerm.Size = New System.Drawing.Size(107, 21)
        Me.dateStartTerm.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(160, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "This term begins"
        '
        'cmbAlias
        '
        Me.cmbAlias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlias.Enabled = False
        Me.cmbAlias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlias.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAlias.FormattingEnabled = True
        Me.cmbAlias.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbAlias.Location = New System.Drawing.Point(6, 90)
        Me.cmbAlias.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbAlias.Name = "cmbAlias"
        Me.cmbAlias.Size = New System.Drawing.Size(264, 21)
        Me.cmbAlias.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(5, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Alias"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Enabled = False
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(6, 18)
        Me.cmbAcademicYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(84, 21)
        Me.cmbAcademicYear.TabIndex = 24
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(5, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Year [AY]"
        '
        'cmbTerm
        '
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 13
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three", "-----------------------------", "One - Mid Term", "Two - Mid Term", "Three - Mid Term", "-----------------------------", "Semester One", "Semester Two", "-----------------------------", "Mid-Semester One", "Mid-Semester Two", "-----------------------------", "Term One", "Term Two", "Term Three", "-----------------------------", "1", "2", "3"})
        Me.cmbTerm.Location = New System.Drawing.Point(92, 18)
        Me.cmbTerm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(69, 21)
        Me.cmbTerm.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(90, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Term"
        Me.ToolTipFeeMgt.SetToolTip(Me.Label4, "Click here to see full Term")
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClass.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(6, 54)
        Me.cmbClass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(264, 21)
        Me.cmbClass.TabIndex = 21
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(5, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 13)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Class"
        '
        'lblCur
        '
        Me.lblCur.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblCur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCur.ForeColor = System.Drawing.Color.Teal
        Me.lblCur.Location = New System.Drawing.Point(10, 305)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(276, 43)
        Me.lblCur.TabIndex = 207
        Me.lblCur.Text = "... record"
        Me.lblCur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtClassMaster)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtHeadMaster)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(10, 215)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(276, 87)
        Me.Panel1.TabIndex = 209
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Teal
        Me.Label8.Location = New System.Drawing.Point(145, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(126, 58)
        Me.Label8.TabIndex = 203
        Me.Label8.Text = "Select 260 by 130 pixels as size of Electronic Signature for optimal display" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtClassMaster
        '
        Me.txtClassMaster.Enabled = False
        Me.txtClassMaster.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClassMaster.ForeColor = System.Drawing.Color.Maroon
        Me.txtClassMaster.Location = New System.Drawing.Point(7, 58)
        Me.txtClassMaster.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtClassMaster.Name = "txtClassMaster"
        Me.txtClassMaster.ReadOnly = True
        Me.txtClassMaster.Size = New System.Drawing.Size(132, 21)
        Me.txtClassMaster.TabIndex = 202
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(6, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 16)
        Me.Label7.TabIndex = 201
        Me.Label7.Text = "Head"
        '
        'txtHeadMaster
        '
        Me.txtHeadMaster.Enabled = False
        Me.txtHeadMaster.Font = New System.Drawing.Font("Microsoft JhengHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeadMaster.ForeColor = System.Drawing.Color.Maroon
        Me.txtHeadMaster.Location = New System.Drawing.Point(8, 21)
        Me.txtHeadMaster.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtHeadMaster.Name = "txtHeadMaster"
        Me.txtHeadMaster.ReadOnly = True
        Me.txtHeadMaster.Size = New System.Drawing.Size(132, 21)
        Me.txtHeadMaster.TabIndex = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(5, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "Class Term Teacher"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Lavender
        Me.Panel17.Controls.Add(Me.Button1)
        Me.Panel17.Controls.Add(Me.cmbTermCode)
        Me.Panel17.Controls.Add(Me.cmdLookupTerm)
        Me.Panel17.Controls.Add(Me.Label6)
        Me.Panel17.Location = New System.Drawing.Point(10, 30)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(276, 62)
        Me.Panel17.TabIndex = 208
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.ForeColor = System.Drawing.Color.Teal
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(3, 4)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 53)
        Me.Button1.TabIndex = 7
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(66, 26)
        Me.cmbTermCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(111, 21)
        Me.cmbTermCode.TabIndex = 0
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.BackColor = System.Drawing.Color.White
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupTerm.Image = CType(resources.GetObject("cmdLookupTerm.Image"), System.Drawing.Image)
        Me.cmdLookupTerm.Location = New System.Drawing.Point(179, 26)
        Me.cmdLookupTerm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(25, 21)
        Me.cmdLookupTerm.TabIndex = 1
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(65, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Select Term"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel6.Controls.Add(Me.picElectronicSign)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Location = New System.Drawing.Point(10, 351)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(276, 140)
        Me.Panel6.TabIndex = 153
        '
        'picElectronicSign
        '
        Me.picElectronicSign.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picElectronicSign.BackColor = System.Drawing.Color.Silver
        Me.picElectronicSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picElectronicSign.Location = New System.Drawing.Point(5, 11)
        Me.picElectronicSign.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.picElectronicSign.Name = "picElectronicSign"
        Me.picElectronicSign.Size = New System.Drawing.Size(261, 125)
        Me.picElectronicSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picElectronicSign.TabIndex = 152
        Me.picElectronicSign.TabStop = False
        Me.ToolTipFeeMgt.SetToolTip(Me.picElectronicSign, "Click to select and save electronic signature")
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Tan
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(261, 125)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 153
        Me.PictureBox1.TabStop = False
        Me.ToolTipFeeMgt.SetToolTip(Me.PictureBox1, "Click to select and save electronic signature")
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.BackColor = System.Drawing.Color.Silver
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdNext.ForeColor = System.Drawing.Color.Maroon
        Me.cmdNext.Location = New System.Drawing.Point(189, 514)
        Me.cmdNext.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.cmdBack.Location = New System.Drawing.Point(127, 514)
        Me.cmdBack.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(61, 26)
        Me.cmdBack.TabIndex = 0
        Me.cmdBack.Text = "<| &Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        Me.cmdBack.Visible = False
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
        '
        'frmSignature
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(311, 546)
        Me.ControlBox = False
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
        Me.Name = "frmSignature"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.picElectronicSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents picElectronicSign As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents dateStartTerm As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTermCode As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupTerm As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtHeadMaster As System.Windows.Forms.TextBox
    Friend WithEvents txtClassMaster As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbAlias As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
