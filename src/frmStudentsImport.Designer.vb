<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStudentsImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStudentsImport))
        Me.cmdClose = New System.Windows.Forms.Button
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.picMinimizeForm = New System.Windows.Forms.PictureBox
        Me.lblImportedFile = New System.Windows.Forms.TextBox
        Me.cmdExportToExcel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkOneClass = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAcademicYear = New System.Windows.Forms.ComboBox
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.panelScores = New System.Windows.Forms.Panel
        Me.lblNoStudents = New System.Windows.Forms.Label
        Me.dgviewer = New System.Windows.Forms.DataGrid
        Me.cmdImport = New System.Windows.Forms.Button
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenExcelDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sPanel.SuspendLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.panelScores.SuspendLayout()
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdClose.Location = New System.Drawing.Point(632, 618)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(61, 26)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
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
        Me.sPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.sPanel.Controls.Add(Me.Label1)
        Me.sPanel.Controls.Add(Me.picMinimizeForm)
        Me.sPanel.Controls.Add(Me.lblImportedFile)
        Me.sPanel.Controls.Add(Me.cmdExportToExcel)
        Me.sPanel.Controls.Add(Me.cmdSave)
        Me.sPanel.Controls.Add(Me.Button2)
        Me.sPanel.Controls.Add(Me.Panel1)
        Me.sPanel.Controls.Add(Me.panelScores)
        Me.sPanel.Controls.Add(Me.cmdImport)
        Me.sPanel.Controls.Add(Me.cmdClose)
        Me.sPanel.Location = New System.Drawing.Point(0, 0)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(697, 668)
        Me.sPanel.TabIndex = 102
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightYellow
        Me.Label1.Location = New System.Drawing.Point(72, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "IMPORT STUDENTS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picMinimizeForm
        '
        Me.picMinimizeForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picMinimizeForm.Image = CType(resources.GetObject("picMinimizeForm.Image"), System.Drawing.Image)
        Me.picMinimizeForm.Location = New System.Drawing.Point(653, 1)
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
        Me.lblImportedFile.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblImportedFile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblImportedFile.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImportedFile.ForeColor = System.Drawing.Color.White
        Me.lblImportedFile.Location = New System.Drawing.Point(1, 647)
        Me.lblImportedFile.Multiline = True
        Me.lblImportedFile.Name = "lblImportedFile"
        Me.lblImportedFile.ReadOnly = True
        Me.lblImportedFile.Size = New System.Drawing.Size(695, 20)
        Me.lblImportedFile.TabIndex = 103
        Me.lblImportedFile.Text = ".../"
        '
        'cmdExportToExcel
        '
        Me.cmdExportToExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExportToExcel.BackColor = System.Drawing.Color.White
        Me.cmdExportToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExportToExcel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdExportToExcel.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdExportToExcel.Location = New System.Drawing.Point(462, 618)
        Me.cmdExportToExcel.Name = "cmdExportToExcel"
        Me.cmdExportToExcel.Size = New System.Drawing.Size(168, 26)
        Me.cmdExportToExcel.TabIndex = 213
        Me.cmdExportToExcel.Text = "&Export Students' Sheet..."
        Me.cmdExportToExcel.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.White
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdSave.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdSave.Location = New System.Drawing.Point(164, 618)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 26)
        Me.cmdSave.TabIndex = 212
        Me.cmdSave.Text = "&Save Students"
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdSave, "Save imported data")
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.Teal
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(7, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(59, 75)
        Me.Button2.TabIndex = 7
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.chkOneClass)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbAcademicYear)
        Me.Panel1.Controls.Add(Me.cmbClass)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmbTerm)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Location = New System.Drawing.Point(-1, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(699, 66)
        Me.Panel1.TabIndex = 211
        '
        'chkOneClass
        '
        Me.chkOneClass.AutoSize = True
        Me.chkOneClass.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOneClass.Location = New System.Drawing.Point(610, 37)
        Me.chkOneClass.Name = "chkOneClass"
        Me.chkOneClass.Size = New System.Drawing.Size(84, 20)
        Me.chkOneClass.TabIndex = 166
        Me.chkOneClass.Text = "One Class"
        Me.chkOneClass.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(73, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 16)
        Me.Label3.TabIndex = 165
        Me.Label3.Text = "Year [AY]"
        '
        'cmbAcademicYear
        '
        Me.cmbAcademicYear.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmbAcademicYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcademicYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAcademicYear.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAcademicYear.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmbAcademicYear.FormattingEnabled = True
        Me.cmbAcademicYear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbAcademicYear.Location = New System.Drawing.Point(74, 33)
        Me.cmbAcademicYear.Name = "cmbAcademicYear"
        Me.cmbAcademicYear.Size = New System.Drawing.Size(88, 24)
        Me.cmbAcademicYear.TabIndex = 164
        '
        'cmbClass
        '
        Me.cmbClass.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbClass.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbClass.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"", "Creche (C)", "Nursery One (N1)", "Nursery Two (N2)", "Kindergarten One (KG 1)", "Kindergarten Two (KG 2)", "Class One (1)", "Class Two (2)", "Class Three (3)", "Class Four (4)", "Class Five (5)", "Class Six (6)", "Junior High School One (JHS 1)", "Junior High School Two (JHS 2)", "Junior High School Three (JHS 3)"})
        Me.cmbClass.Location = New System.Drawing.Point(165, 33)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(168, 24)
        Me.cmbClass.TabIndex = 163
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Brown
        Me.Label4.Location = New System.Drawing.Point(333, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 16)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "Term"
        Me.ToolTipFeeMgt.SetToolTip(Me.Label4, "Click here to see full Term")
        '
        'cmbTerm
        '
        Me.cmbTerm.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmbTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTerm.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerm.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.ItemHeight = 16
        Me.cmbTerm.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmbTerm.Location = New System.Drawing.Point(336, 33)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(70, 24)
        Me.cmbTerm.TabIndex = 161
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Brown
        Me.Label36.Location = New System.Drawing.Point(162, 14)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 16)
        Me.Label36.TabIndex = 160
        Me.Label36.Text = "Class"
        '
        'panelScores
        '
        Me.panelScores.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelScores.BackColor = System.Drawing.Color.LavenderBlush
        Me.panelScores.Controls.Add(Me.lblNoStudents)
        Me.panelScores.Controls.Add(Me.dgviewer)
        Me.panelScores.Location = New System.Drawing.Point(-1, 91)
        Me.panelScores.Name = "panelScores"
        Me.panelScores.Size = New System.Drawing.Size(698, 523)
        Me.panelScores.TabIndex = 210
        '
        'lblNoStudents
        '
        Me.lblNoStudents.BackColor = System.Drawing.Color.CadetBlue
        Me.lblNoStudents.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoStudents.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.lblNoStudents.Location = New System.Drawing.Point(385, 7)
        Me.lblNoStudents.Name = "lblNoStudents"
        Me.lblNoStudents.Size = New System.Drawing.Size(307, 16)
        Me.lblNoStudents.TabIndex = 159
        Me.lblNoStudents.Text = "..."
        Me.lblNoStudents.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.dgviewer.Location = New System.Drawing.Point(2, 5)
        Me.dgviewer.Name = "dgviewer"
        Me.dgviewer.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgviewer.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgviewer.PreferredColumnWidth = 50
        Me.dgviewer.ReadOnly = True
        Me.dgviewer.RowHeadersVisible = False
        Me.dgviewer.RowHeaderWidth = 5
        Me.dgviewer.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgviewer.SelectionForeColor = System.Drawing.Color.White
        Me.dgviewer.Size = New System.Drawing.Size(695, 514)
        Me.dgviewer.TabIndex = 119
        '
        'cmdImport
        '
        Me.cmdImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImport.BackColor = System.Drawing.Color.White
        Me.cmdImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImport.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdImport.ForeColor = System.Drawing.Color.CadetBlue
        Me.cmdImport.Location = New System.Drawing.Point(266, 618)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(195, 26)
        Me.cmdImport.TabIndex = 0
        Me.cmdImport.Text = "&Import Students from Excel..."
        Me.cmdImport.UseVisualStyleBackColor = False
        '
        'OpenExcelDialog
        '
        '
        'frmStudentsImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.IndianRed
        Me.ClientSize = New System.Drawing.Size(697, 668)
        Me.ControlBox = False
        Me.Controls.Add(Me.sPanel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStudentsImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sPanel.ResumeLayout(False)
        Me.sPanel.PerformLayout()
        CType(Me.picMinimizeForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panelScores.ResumeLayout(False)
        CType(Me.dgviewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdClose As System.Windows.Forms.Button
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgviewer As System.Windows.Forms.DataGrid
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdExportToExcel As System.Windows.Forms.Button
    Friend WithEvents lblImportedFile As System.Windows.Forms.TextBox
    Friend WithEvents picMinimizeForm As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents chkOneClass As System.Windows.Forms.CheckBox
    Friend WithEvents lblNoStudents As System.Windows.Forms.Label
End Class
