<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportScoresSBA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportScoresSBA))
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
        Me.sPanel = New System.Windows.Forms.Panel
        Me.picMinimizeForm = New System.Windows.Forms.PictureBox
        Me.lblImportedFile = New System.Windows.Forms.TextBox
        Me.cmdExportToExcel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbAlias = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.dateStartTerm = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.lblTerm = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.cmbTermCode = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmdLookupTerm = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.panelScores = New System.Windows.Forms.Panel
        Me.dgviewer = New System.Windows.Forms.DataGrid
        Me.cmdImport = New System.Windows.Forms.Button
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.cmdGenPreview = New System.Windows.Forms.Button
        Me.lblNoStudents = New System.Windows.Forms.Label
        Me.txtS_1 = New System.Windows.Forms.Label
        Me.cmdLookupS_1 = New System.Windows.Forms.Button
        Me.cmbS_1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenExcelDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sPanel.SuspendLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.panelScores.SuspendLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.Silver
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdClose.Location = New System.Drawing.Point(963, 504)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(61, 26)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Info
        Me.Label1.Location = New System.Drawing.Point(92, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(722, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "IMPORT SUBJECT SCORES"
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
        Me.sPanel.Controls.Add(Me.picMinimizeForm)
        Me.sPanel.Controls.Add(Me.lblImportedFile)
        Me.sPanel.Controls.Add(Me.cmdExportToExcel)
        Me.sPanel.Controls.Add(Me.cmdSave)
        Me.sPanel.Controls.Add(Me.Button2)
        Me.sPanel.Controls.Add(Me.Panel1)
        Me.sPanel.Controls.Add(Me.panelScores)
        Me.sPanel.Controls.Add(Me.cmdImport)
        Me.sPanel.Controls.Add(Me.cmdClose)
        Me.sPanel.Controls.Add(Me.Panel17)
        Me.sPanel.Controls.Add(Me.Label1)
        Me.sPanel.Location = New System.Drawing.Point(12, 12)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(1028, 555)
        Me.sPanel.TabIndex = 102
        '
        'picMinimizeForm
        '
        Me.picMinimizeForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picMinimizeForm.Image = CType(resources.GetObject("picMinimizeForm.Image"), System.Drawing.Image)
        Me.picMinimizeForm.Location = New System.Drawing.Point(984, 1)
        Me.picMinimizeForm.Name = "picMinimizeForm"
        Me.picMinimizeForm.Size = New System.Drawing.Size(44, 43)
        Me.picMinimizeForm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimizeForm.TabIndex = 214
        Me.picMinimizeForm.TabStop = False
        Me.picMinimizeForm.Tag = ""
        Me.ToolTipFeeMgt.SetToolTip(Me.picMinimizeForm, "Minimize and show desktop")
        '
        'lblImportedFile
        '
        Me.lblImportedFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblImportedFile.BackColor = System.Drawing.Color.CadetBlue
        Me.lblImportedFile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblImportedFile.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImportedFile.ForeColor = System.Drawing.Color.White
        Me.lblImportedFile.Location = New System.Drawing.Point(0, 534)
        Me.lblImportedFile.Multiline = True
        Me.lblImportedFile.Name = "lblImportedFile"
        Me.lblImportedFile.ReadOnly = True
        Me.lblImportedFile.Size = New System.Drawing.Size(1028, 20)
        Me.lblImportedFile.TabIndex = 103
        Me.lblImportedFile.Text = ".../"
        '
        'cmdExportToExcel
        '
        Me.cmdExportToExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExportToExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExportToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExportToExcel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdExportToExcel.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdExportToExcel.Location = New System.Drawing.Point(819, 504)
        Me.cmdExportToExcel.Name = "cmdExportToExcel"
        Me.cmdExportToExcel.Size = New System.Drawing.Size(141, 26)
        Me.cmdExportToExcel.TabIndex = 213
        Me.cmdExportToExcel.Text = "&Export Score Sheet..."
        Me.cmdExportToExcel.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdSave.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdSave.Location = New System.Drawing.Point(561, 504)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(85, 26)
        Me.cmdSave.TabIndex = 212
        Me.cmdSave.Text = "&Save Scores"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdSave, "Save imported data")
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Teal
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(7, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 73)
        Me.Button2.TabIndex = 7
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel1.Controls.Add(Me.cmbAlias)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbAcademicYear)
        Me.Panel1.Controls.Add(Me.dateStartTerm)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.cmbClass)
        Me.Panel1.Controls.Add(Me.lblTerm)
        Me.Panel1.Controls.Add(Me.cmbTerm)
        Me.Panel1.Controls.Add(Me.cmbTermCode)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.cmdLookupTerm)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Location = New System.Drawing.Point(-1, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1029, 67)
        Me.Panel1.TabIndex = 211
        '
        'cmbAlias
        '
        Me.cmbAlias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlias.Enabled = False
        Me.cmbAlias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlias.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAlias.FormattingEnabled = True
        Me.cmbAlias.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbAlias.Location = New System.Drawing.Point(581, 28)
        Me.cmbAlias.Name = "cmbAlias"
        Me.cmbAlias.Size = New System.Drawing.Size(124, 21)
        Me.cmbAlias.TabIndex = 27
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(578, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Alias"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(238, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Year [AY]"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.Enabled = False
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(240, 28)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(91, 21)
        Me.cmbAcademicYear.TabIndex = 24
        '
        'dateStartTerm
        '
        Me.dateStartTerm.CalendarForeColor = System.Drawing.Color.ForestGreen
        Me.dateStartTerm.CustomFormat = "dd-MMM-yyyy"
        Me.dateStartTerm.Enabled = False
        Me.dateStartTerm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateStartTerm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateStartTerm.Location = New System.Drawing.Point(898, 28)
        Me.dateStartTerm.Name = "dateStartTerm"
        Me.dateStartTerm.Size = New System.Drawing.Size(89, 21)
        Me.dateStartTerm.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(895, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Begins"
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClass.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(334, 28)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(244, 21)
        Me.cmbClass.TabIndex = 21
        '
        'lblTerm
        '
        Me.lblTerm.AutoSize = True
        Me.lblTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerm.ForeColor = System.Drawing.Color.Maroon
        Me.lblTerm.Location = New System.Drawing.Point(705, 10)
        Me.lblTerm.Name = "lblTerm"
        Me.lblTerm.Size = New System.Drawing.Size(31, 13)
        Me.lblTerm.TabIndex = 20
        Me.lblTerm.Text = "Term"
        Me.ToolTipFeeMgt.SetToolTip(Me.lblTerm, "Click here to see full term")
        '
        'cmbTerm
        '
        Me.cmbTerm.Enabled = False
        Me.cmbTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.ForestGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 13
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three", "-----------------------------", "One - Mid Term", "Two - Mid Term", "Three - Mid Term", "-----------------------------", "Semester One", "Semester Two", "-----------------------------", "Mid-Semester One", "Mid-Semester Two", "-----------------------------", "Term One", "Term Two", "Term Three", "-----------------------------", "1", "2", "3"})
        Me.cmbTerm.Location = New System.Drawing.Point(708, 28)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(187, 21)
        Me.cmbTerm.TabIndex = 19
        '
        'cmbTermCode
        '
        Me.cmbTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTermCode.FormattingEnabled = True
        Me.cmbTermCode.Location = New System.Drawing.Point(96, 28)
        Me.cmbTermCode.Name = "cmbTermCode"
        Me.cmbTermCode.Size = New System.Drawing.Size(107, 21)
        Me.cmbTermCode.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(332, 10)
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
        Me.cmdLookupTerm.Location = New System.Drawing.Point(207, 28)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(26, 21)
        Me.cmdLookupTerm.TabIndex = 1
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupTerm, "Click to select term")
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(94, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Select Term"
        '
        'panelScores
        '
        Me.panelScores.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelScores.BackColor = System.Drawing.Color.LavenderBlush
        Me.panelScores.Controls.Add(Me.dgviewer)
        Me.panelScores.Location = New System.Drawing.Point(-1, 148)
        Me.panelScores.Name = "panelScores"
        Me.panelScores.Size = New System.Drawing.Size(1029, 353)
        Me.panelScores.TabIndex = 210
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
        Me.dgviewer.CaptionBackColor = System.Drawing.Color.CadetBlue
        Me.dgviewer.CaptionForeColor = System.Drawing.Color.White
        Me.dgviewer.CaptionText = "Generated Excel File Preview"
        Me.dgviewer.DataMember = ""
        Me.dgviewer.FlatMode = True
        Me.dgviewer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgviewer.ForeColor = System.Drawing.Color.Black
        Me.dgviewer.GridLineColor = System.Drawing.Color.DimGray
        Me.dgviewer.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgviewer.HeaderBackColor = System.Drawing.Color.LightGray
        Me.dgviewer.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dgviewer.HeaderForeColor = System.Drawing.Color.Maroon
        Me.dgviewer.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgviewer.Location = New System.Drawing.Point(4, 5)
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgviewer.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgviewer.PreferredColumnWidth = 50
        Me.dgviewer.ReadOnly = True
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeaderWidth = 5
        Me.dgviewer.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgviewer.SelectionForeColor = System.Drawing.Color.White
        Me.dgviewer.Size = New System.Drawing.Size(1021, 344)
        Me.dgviewer.TabIndex = 119
        '
        'cmdImport
        '
        Me.cmdImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImport.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImport.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdImport.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdImport.Location = New System.Drawing.Point(648, 504)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(169, 26)
        Me.cmdImport.TabIndex = 0
        Me.cmdImport.Text = "&Import Scores from Excel..."
        Me.cmdImport.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Linen
        Me.Panel17.Controls.Add(Me.cmdGenPreview)
        Me.Panel17.Controls.Add(Me.lblNoStudents)
        Me.Panel17.Controls.Add(Me.txtS_1)
        Me.Panel17.Controls.Add(Me.cmdLookupS_1)
        Me.Panel17.Controls.Add(Me.cmbS_1)
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Controls.Add(Me.Button1)
        Me.Panel17.Location = New System.Drawing.Point(-1, 88)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1029, 61)
        Me.Panel17.TabIndex = 208
        '
        'cmdGenPreview
        '
        Me.cmdGenPreview.BackColor = System.Drawing.Color.White
        Me.cmdGenPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGenPreview.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGenPreview.ForeColor = System.Drawing.Color.Teal
        Me.cmdGenPreview.Image = CType(resources.GetObject("cmdGenPreview.Image"), System.Drawing.Image)
        Me.cmdGenPreview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGenPreview.Location = New System.Drawing.Point(884, 4)
        Me.cmdGenPreview.Name = "cmdGenPreview"
        Me.cmdGenPreview.Size = New System.Drawing.Size(141, 55)
        Me.cmdGenPreview.TabIndex = 8
        Me.cmdGenPreview.Text = "Preview" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Class Term " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data Template"
        Me.cmdGenPreview.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdGenPreview, "Generate Preview")
        Me.cmdGenPreview.UseVisualStyleBackColor = False
        '
        'lblNoStudents
        '
        Me.lblNoStudents.BackColor = System.Drawing.Color.Transparent
        Me.lblNoStudents.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoStudents.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNoStudents.Location = New System.Drawing.Point(740, 44)
        Me.lblNoStudents.Name = "lblNoStudents"
        Me.lblNoStudents.Size = New System.Drawing.Size(138, 13)
        Me.lblNoStudents.TabIndex = 159
        Me.lblNoStudents.Text = "..."
        Me.lblNoStudents.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtS_1
        '
        Me.txtS_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS_1.ForeColor = System.Drawing.Color.DarkCyan
        Me.txtS_1.Location = New System.Drawing.Point(212, 23)
        Me.txtS_1.Name = "txtS_1"
        Me.txtS_1.Size = New System.Drawing.Size(461, 21)
        Me.txtS_1.TabIndex = 160
        Me.txtS_1.Text = "..."
        Me.txtS_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdLookupS_1
        '
        Me.cmdLookupS_1.BackColor = System.Drawing.Color.White
        Me.cmdLookupS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS_1.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS_1.Image = CType(resources.GetObject("cmdLookupS_1.Image"), System.Drawing.Image)
        Me.cmdLookupS_1.Location = New System.Drawing.Point(178, 23)
        Me.cmdLookupS_1.Name = "cmdLookupS_1"
        Me.cmdLookupS_1.Size = New System.Drawing.Size(26, 21)
        Me.cmdLookupS_1.TabIndex = 159
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdLookupS_1, "Click to select subject")
        Me.cmdLookupS_1.UseVisualStyleBackColor = False
        '
        'cmbS_1
        '
        Me.cmbS_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbS_1.FormattingEnabled = True
        Me.cmbS_1.Location = New System.Drawing.Point(96, 23)
        Me.cmbS_1.Name = "cmbS_1"
        Me.cmbS_1.Size = New System.Drawing.Size(81, 21)
        Me.cmbS_1.TabIndex = 158
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Location = New System.Drawing.Point(94, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 157
        Me.Label3.Text = "Subject"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Teal
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(8, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 54)
        Me.Button1.TabIndex = 8
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frmImportScoresSBA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImage = My.Resources.Resources._9
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1052, 570)
        Me.ControlBox = False
        Me.Controls.Add(Me.sPanel)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportScoresSBA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sPanel.ResumeLayout(False)
        Me.sPanel.PerformLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panelScores.ResumeLayout(False)
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents OpenExcelDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents panelScores As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents dateStartTerm As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents lblTerm As System.Windows.Forms.Label
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTermCode As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupTerm As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtS_1 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupS_1 As System.Windows.Forms.Button
    Friend WithEvents cmbS_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgviewer As System.Windows.Forms.DataGrid
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdGenPreview As System.Windows.Forms.Button
    Friend WithEvents lblNoStudents As System.Windows.Forms.Label
    Friend WithEvents cmdExportToExcel As System.Windows.Forms.Button
    Friend WithEvents lblImportedFile As System.Windows.Forms.TextBox
    Friend WithEvents cmbAlias As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents picMinimizeForm As System.Windows.Forms.PictureBox

End Class
