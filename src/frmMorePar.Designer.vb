<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMorePar
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMorePar))
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmbSt_Status = New System.Windows.Forms.ComboBox
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.chkDOB = New System.Windows.Forms.CheckBox
        Me.dateDOB = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.cmbBatch = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtWeight_to = New System.Windows.Forms.TextBox
        Me.txtHeight_to = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.cmbComplexion = New System.Windows.Forms.ComboBox
        Me.cmbLeftie = New System.Windows.Forms.ComboBox
        Me.txtWeight = New System.Windows.Forms.TextBox
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.cmbEyeLenses = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.lblParent = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.sPanel = New System.Windows.Forms.Panel
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sPanel.SuspendLayout()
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
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Location = New System.Drawing.Point(0, 26)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(535, 188)
        Me.Panel6.TabIndex = 160
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.cmbSt_Status)
        Me.Panel2.Controls.Add(Me.txtNote)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.chkDOB)
        Me.Panel2.Controls.Add(Me.dateDOB)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.cmbBatch)
        Me.Panel2.Location = New System.Drawing.Point(301, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(230, 180)
        Me.Panel2.TabIndex = 173
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label20.Location = New System.Drawing.Point(16, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 172
        Me.Label20.Text = "Status"
        '
        'cmbSt_Status
        '
        Me.cmbSt_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSt_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSt_Status.ForeColor = System.Drawing.Color.Teal
        Me.cmbSt_Status.FormattingEnabled = True
        Me.cmbSt_Status.Items.AddRange(New Object() {"", "Registered", "Quit School", "Alumni"})
        Me.cmbSt_Status.Location = New System.Drawing.Point(19, 27)
        Me.cmbSt_Status.Name = "cmbSt_Status"
        Me.cmbSt_Status.Size = New System.Drawing.Size(170, 21)
        Me.cmbSt_Status.TabIndex = 7
        '
        'txtNote
        '
        Me.txtNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.ForeColor = System.Drawing.Color.Teal
        Me.txtNote.Location = New System.Drawing.Point(19, 146)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(170, 20)
        Me.txtNote.TabIndex = 11
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label37.Location = New System.Drawing.Point(16, 130)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 13)
        Me.Label37.TabIndex = 170
        Me.Label37.Text = "Notes"
        '
        'chkDOB
        '
        Me.chkDOB.AutoSize = True
        Me.chkDOB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDOB.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDOB.ForeColor = System.Drawing.Color.Purple
        Me.chkDOB.Location = New System.Drawing.Point(126, 68)
        Me.chkDOB.Name = "chkDOB"
        Me.chkDOB.Size = New System.Drawing.Size(63, 20)
        Me.chkDOB.TabIndex = 9
        Me.chkDOB.Text = "Include"
        Me.chkDOB.UseVisualStyleBackColor = True
        '
        'dateDOB
        '
        Me.dateDOB.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateDOB.CustomFormat = "dd-MMM-yyyy"
        Me.dateDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateDOB.Location = New System.Drawing.Point(19, 67)
        Me.dateDOB.Name = "dateDOB"
        Me.dateDOB.Size = New System.Drawing.Size(102, 20)
        Me.dateDOB.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Location = New System.Drawing.Point(16, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 166
        Me.Label8.Text = "DOB"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label46.Location = New System.Drawing.Point(16, 90)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(39, 13)
        Me.Label46.TabIndex = 162
        Me.Label46.Text = "Batch"
        '
        'cmbBatch
        '
        Me.cmbBatch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBatch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBatch.ForeColor = System.Drawing.Color.Teal
        Me.cmbBatch.FormattingEnabled = True
        Me.cmbBatch.Items.AddRange(New Object() {"", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbBatch.Location = New System.Drawing.Point(19, 106)
        Me.cmbBatch.Name = "cmbBatch"
        Me.cmbBatch.Size = New System.Drawing.Size(170, 21)
        Me.cmbBatch.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Beige
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtWeight_to)
        Me.Panel1.Controls.Add(Me.txtHeight_to)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.cmbComplexion)
        Me.Panel1.Controls.Add(Me.cmbLeftie)
        Me.Panel1.Controls.Add(Me.txtWeight)
        Me.Panel1.Controls.Add(Me.txtHeight)
        Me.Panel1.Controls.Add(Me.cmbEyeLenses)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Location = New System.Drawing.Point(82, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(217, 180)
        Me.Panel1.TabIndex = 172
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label2.Location = New System.Drawing.Point(140, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 16)
        Me.Label2.TabIndex = 162
        Me.Label2.Text = "to"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label1.Location = New System.Drawing.Point(90, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 16)
        Me.Label1.TabIndex = 161
        Me.Label1.Text = "from"
        '
        'txtWeight_to
        '
        Me.txtWeight_to.BackColor = System.Drawing.Color.Gainsboro
        Me.txtWeight_to.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtWeight_to.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtWeight_to.ForeColor = System.Drawing.Color.Teal
        Me.txtWeight_to.Location = New System.Drawing.Point(129, 82)
        Me.txtWeight_to.Name = "txtWeight_to"
        Me.txtWeight_to.Size = New System.Drawing.Size(40, 20)
        Me.txtWeight_to.TabIndex = 4
        Me.txtWeight_to.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHeight_to
        '
        Me.txtHeight_to.BackColor = System.Drawing.Color.Gainsboro
        Me.txtHeight_to.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHeight_to.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtHeight_to.ForeColor = System.Drawing.Color.Teal
        Me.txtHeight_to.Location = New System.Drawing.Point(129, 58)
        Me.txtHeight_to.Name = "txtHeight_to"
        Me.txtHeight_to.Size = New System.Drawing.Size(40, 20)
        Me.txtHeight_to.TabIndex = 2
        Me.txtHeight_to.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label48.Location = New System.Drawing.Point(174, 84)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(21, 16)
        Me.Label48.TabIndex = 158
        Me.Label48.Text = "kg"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label47.Location = New System.Drawing.Point(174, 60)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 16)
        Me.Label47.TabIndex = 157
        Me.Label47.Text = "cm"
        '
        'cmbComplexion
        '
        Me.cmbComplexion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComplexion.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbComplexion.ForeColor = System.Drawing.Color.Maroon
        Me.cmbComplexion.FormattingEnabled = True
        Me.cmbComplexion.Items.AddRange(New Object() {"", "Fair", "Dark", "White", "Red", "Yellow"})
        Me.cmbComplexion.Location = New System.Drawing.Point(86, 141)
        Me.cmbComplexion.Name = "cmbComplexion"
        Me.cmbComplexion.Size = New System.Drawing.Size(83, 24)
        Me.cmbComplexion.TabIndex = 6
        '
        'cmbLeftie
        '
        Me.cmbLeftie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLeftie.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbLeftie.ForeColor = System.Drawing.Color.Maroon
        Me.cmbLeftie.FormattingEnabled = True
        Me.cmbLeftie.Items.AddRange(New Object() {"", "Yes", "No"})
        Me.cmbLeftie.Location = New System.Drawing.Point(86, 113)
        Me.cmbLeftie.Name = "cmbLeftie"
        Me.cmbLeftie.Size = New System.Drawing.Size(83, 24)
        Me.cmbLeftie.TabIndex = 5
        '
        'txtWeight
        '
        Me.txtWeight.BackColor = System.Drawing.Color.Gainsboro
        Me.txtWeight.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtWeight.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtWeight.ForeColor = System.Drawing.Color.Teal
        Me.txtWeight.Location = New System.Drawing.Point(86, 82)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(40, 20)
        Me.txtWeight.TabIndex = 3
        Me.txtWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHeight
        '
        Me.txtHeight.BackColor = System.Drawing.Color.Gainsboro
        Me.txtHeight.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHeight.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtHeight.ForeColor = System.Drawing.Color.Teal
        Me.txtHeight.Location = New System.Drawing.Point(86, 58)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(40, 20)
        Me.txtHeight.TabIndex = 1
        Me.txtHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbEyeLenses
        '
        Me.cmbEyeLenses.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEyeLenses.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbEyeLenses.ForeColor = System.Drawing.Color.Maroon
        Me.cmbEyeLenses.FormattingEnabled = True
        Me.cmbEyeLenses.Items.AddRange(New Object() {"", "Yes", "No"})
        Me.cmbEyeLenses.Location = New System.Drawing.Point(86, 11)
        Me.cmbEyeLenses.Name = "cmbEyeLenses"
        Me.cmbEyeLenses.Size = New System.Drawing.Size(83, 24)
        Me.cmbEyeLenses.TabIndex = 0
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label45.Location = New System.Drawing.Point(11, 144)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 16)
        Me.Label45.TabIndex = 151
        Me.Label45.Text = "Complexion"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label43.Location = New System.Drawing.Point(44, 117)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(39, 16)
        Me.Label43.TabIndex = 150
        Me.Label43.Text = "Leftie"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label42.Location = New System.Drawing.Point(15, 15)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(68, 16)
        Me.Label42.TabIndex = 149
        Me.Label42.Text = "Eye Lenses"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label41.Location = New System.Drawing.Point(37, 84)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 16)
        Me.Label41.TabIndex = 148
        Me.Label41.Text = "Weight"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label39.Location = New System.Drawing.Point(40, 60)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 16)
        Me.Label39.TabIndex = 147
        Me.Label39.Text = "Height"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(74, 96)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 171
        Me.PictureBox1.TabStop = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.Azure
        Me.cmdOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOk.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Teal
        Me.cmdOk.Location = New System.Drawing.Point(429, 215)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(102, 27)
        Me.cmdOk.TabIndex = 12
        Me.cmdOk.Text = "&Set Parameters"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'lblParent
        '
        Me.lblParent.AutoSize = True
        Me.lblParent.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParent.ForeColor = System.Drawing.Color.Snow
        Me.lblParent.Location = New System.Drawing.Point(1, 3)
        Me.lblParent.Name = "lblParent"
        Me.lblParent.Size = New System.Drawing.Size(263, 19)
        Me.lblParent.TabIndex = 30
        Me.lblParent.Text = "Specify More Parameters for Students"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Azure
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Teal
        Me.cmdCancel.Location = New System.Drawing.Point(362, 215)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(66, 27)
        Me.cmdCancel.TabIndex = 161
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'sPanel
        '
        Me.sPanel.BackColor = System.Drawing.Color.LightSlateGray
        Me.sPanel.Controls.Add(Me.cmdCancel)
        Me.sPanel.Controls.Add(Me.Panel6)
        Me.sPanel.Controls.Add(Me.lblParent)
        Me.sPanel.Controls.Add(Me.cmdOk)
        Me.sPanel.Location = New System.Drawing.Point(12, 12)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(535, 245)
        Me.sPanel.TabIndex = 162
        '
        'frmMorePar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.BackgroundImage = My.Resources.Resources._13
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(559, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.sPanel)
        Me.ForeColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMorePar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sPanel.ResumeLayout(False)
        Me.sPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents lblParent As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmbComplexion As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLeftie As System.Windows.Forms.ComboBox
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents cmbEyeLenses As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cmbBatch As System.Windows.Forms.ComboBox
    Friend WithEvents chkDOB As System.Windows.Forms.CheckBox
    Friend WithEvents dateDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbSt_Status As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtWeight_to As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight_to As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents sPanel As System.Windows.Forms.Panel
End Class
