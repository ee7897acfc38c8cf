<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResultsMorePar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResultsMorePar))
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbPaperNumber = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdLookupS = New System.Windows.Forms.Button
        Me.cmbSubjName = New System.Windows.Forms.ComboBox
        Me.cmbSubjID = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdExamTypeLookup = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbContributiveMarks = New System.Windows.Forms.ComboBox
        Me.cmbDuration = New System.Windows.Forms.ComboBox
        Me.cmbExamType = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.dateExam = New System.Windows.Forms.DateTimePicker
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.lblParent = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.sPanel = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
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
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Location = New System.Drawing.Point(0, 26)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(544, 214)
        Me.Panel6.TabIndex = 160
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.cmbPaperNumber)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.cmdLookupS)
        Me.Panel2.Controls.Add(Me.cmbSubjName)
        Me.Panel2.Controls.Add(Me.cmbSubjID)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Location = New System.Drawing.Point(82, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(458, 76)
        Me.Panel2.TabIndex = 173
        '
        'cmbPaperNumber
        '
        Me.cmbPaperNumber.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPaperNumber.FormattingEnabled = True
        Me.cmbPaperNumber.Items.AddRange(New Object() {"", "Part 1", "Part 2", "Paper 1", "Paper 2", "Paper One", "Paper Two", "One", "Two"})
        Me.cmbPaperNumber.Location = New System.Drawing.Point(328, 21)
        Me.cmbPaperNumber.Name = "cmbPaperNumber"
        Me.cmbPaperNumber.Size = New System.Drawing.Size(98, 21)
        Me.cmbPaperNumber.TabIndex = 181
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(229, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 14)
        Me.Label6.TabIndex = 180
        Me.Label6.Text = "Paper Number"
        '
        'cmdLookupS
        '
        Me.cmdLookupS.BackColor = System.Drawing.Color.White
        Me.cmdLookupS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupS.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupS.Image = CType(resources.GetObject("cmdLookupS.Image"), System.Drawing.Image)
        Me.cmdLookupS.Location = New System.Drawing.Point(427, 49)
        Me.cmdLookupS.Name = "cmdLookupS"
        Me.cmdLookupS.Size = New System.Drawing.Size(24, 21)
        Me.cmdLookupS.TabIndex = 178
        Me.cmdLookupS.UseVisualStyleBackColor = False
        '
        'cmbSubjName
        '
        Me.cmbSubjName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSubjName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSubjName.ForeColor = System.Drawing.Color.Maroon
        Me.cmbSubjName.FormattingEnabled = True
        Me.cmbSubjName.Location = New System.Drawing.Point(128, 49)
        Me.cmbSubjName.Name = "cmbSubjName"
        Me.cmbSubjName.Size = New System.Drawing.Size(298, 21)
        Me.cmbSubjName.TabIndex = 179
        '
        'cmbSubjID
        '
        Me.cmbSubjID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSubjID.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSubjID.FormattingEnabled = True
        Me.cmbSubjID.Location = New System.Drawing.Point(128, 21)
        Me.cmbSubjID.Name = "cmbSubjID"
        Me.cmbSubjID.Size = New System.Drawing.Size(88, 21)
        Me.cmbSubjID.TabIndex = 177
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(3, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 13)
        Me.Label3.TabIndex = 173
        Me.Label3.Text = "Paper || Subject"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(51, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 14)
        Me.Label20.TabIndex = 172
        Me.Label20.Text = "Subject ID"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Beige
        Me.Panel1.Controls.Add(Me.cmdExamTypeLookup)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmbContributiveMarks)
        Me.Panel1.Controls.Add(Me.cmbDuration)
        Me.Panel1.Controls.Add(Me.cmbExamType)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.dateExam)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(82, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(458, 127)
        Me.Panel1.TabIndex = 172
        '
        'cmdExamTypeLookup
        '
        Me.cmdExamTypeLookup.BackColor = System.Drawing.Color.White
        Me.cmdExamTypeLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExamTypeLookup.ForeColor = System.Drawing.Color.Teal
        Me.cmdExamTypeLookup.Image = CType(resources.GetObject("cmdExamTypeLookup.Image"), System.Drawing.Image)
        Me.cmdExamTypeLookup.Location = New System.Drawing.Point(428, 22)
        Me.cmdExamTypeLookup.Name = "cmdExamTypeLookup"
        Me.cmdExamTypeLookup.Size = New System.Drawing.Size(23, 21)
        Me.cmdExamTypeLookup.TabIndex = 179
        Me.cmdExamTypeLookup.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Beige
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(181, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 18)
        Me.Label2.TabIndex = 168
        Me.Label2.Text = "%"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(26, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 14)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "Date and Time"
        '
        'cmbContributiveMarks
        '
        Me.cmbContributiveMarks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbContributiveMarks.ForeColor = System.Drawing.Color.Maroon
        Me.cmbContributiveMarks.FormattingEnabled = True
        Me.cmbContributiveMarks.Items.AddRange(New Object() {"", "10", "20", "30", "40", "50", "60", "70", "80", "90", "100"})
        Me.cmbContributiveMarks.Location = New System.Drawing.Point(128, 97)
        Me.cmbContributiveMarks.Name = "cmbContributiveMarks"
        Me.cmbContributiveMarks.Size = New System.Drawing.Size(50, 21)
        Me.cmbContributiveMarks.TabIndex = 6
        '
        'cmbDuration
        '
        Me.cmbDuration.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDuration.ForeColor = System.Drawing.Color.Maroon
        Me.cmbDuration.FormattingEnabled = True
        Me.cmbDuration.Items.AddRange(New Object() {"", "30 Minutes", "35 Minutes", "40 Minutes", "45 Minutes", "1 Hour", "2 Hours", "3 Hours", "4 Hours", "1 Hour 15 Minute", "1 Hour 30 Minute", "2 Hour 15 Minute", "2 Hours 30 Minute", "3 Hours 15 Minute", "3 Hours 30 Minute", "4 Hours 15 Minute", "4 Hours 30 Minute", "1 Hour 45 Minute", "2 Hours 45 Minute", "3 Hours 45 Minute", "4 Hours 45 Minute"})
        Me.cmbDuration.Location = New System.Drawing.Point(128, 72)
        Me.cmbDuration.Name = "cmbDuration"
        Me.cmbDuration.Size = New System.Drawing.Size(138, 21)
        Me.cmbDuration.TabIndex = 5
        '
        'cmbExamType
        '
        Me.cmbExamType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExamType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbExamType.ForeColor = System.Drawing.Color.Maroon
        Me.cmbExamType.FormattingEnabled = True
        Me.cmbExamType.Location = New System.Drawing.Point(128, 22)
        Me.cmbExamType.Name = "cmbExamType"
        Me.cmbExamType.Size = New System.Drawing.Size(298, 21)
        Me.cmbExamType.TabIndex = 0
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(7, 99)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(107, 14)
        Me.Label45.TabIndex = 151
        Me.Label45.Text = "Contributive Marks"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(61, 74)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 14)
        Me.Label43.TabIndex = 150
        Me.Label43.Text = "Duration"
        '
        'dateExam
        '
        Me.dateExam.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateExam.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateExam.CustomFormat = "dd-MMM-yy H:mm:ss"
        Me.dateExam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateExam.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateExam.Location = New System.Drawing.Point(128, 47)
        Me.dateExam.Name = "dateExam"
        Me.dateExam.Size = New System.Drawing.Size(138, 21)
        Me.dateExam.TabIndex = 8
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(3, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(88, 13)
        Me.Label42.TabIndex = 149
        Me.Label42.Text = "Examination"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(79, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 14)
        Me.Label8.TabIndex = 166
        Me.Label8.Text = "Type"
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
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.Color.Azure
        Me.cmdOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOk.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Teal
        Me.cmdOk.Location = New System.Drawing.Point(438, 242)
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
        Me.lblParent.Size = New System.Drawing.Size(238, 19)
        Me.lblParent.TabIndex = 30
        Me.lblParent.Text = "Answer Sheet/Booklet Parameters"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.Color.Azure
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Teal
        Me.cmdCancel.Location = New System.Drawing.Point(371, 242)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(66, 27)
        Me.cmdCancel.TabIndex = 161
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'sPanel
        '
        Me.sPanel.BackColor = System.Drawing.Color.MediumTurquoise
        Me.sPanel.Controls.Add(Me.cmdCancel)
        Me.sPanel.Controls.Add(Me.Panel6)
        Me.sPanel.Controls.Add(Me.lblParent)
        Me.sPanel.Controls.Add(Me.cmdOk)
        Me.sPanel.Location = New System.Drawing.Point(3, 3)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(544, 272)
        Me.sPanel.TabIndex = 162
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(32, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 14)
        Me.Label7.TabIndex = 182
        Me.Label7.Text = "Subject Name"
        '
        'frmResultsMorePar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.BackgroundImage = My.Resources.Resources._13
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(550, 278)
        Me.ControlBox = False
        Me.Controls.Add(Me.sPanel)
        Me.ForeColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmResultsMorePar"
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
    Friend WithEvents cmbContributiveMarks As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDuration As System.Windows.Forms.ComboBox
    Friend WithEvents cmbExamType As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents dateExam As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents sPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupS As System.Windows.Forms.Button
    Friend WithEvents cmbSubjID As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubjName As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPaperNumber As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdExamTypeLookup As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
