<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSBAPar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSBAPar))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdSBAParameters = New System.Windows.Forms.Button()
        Me.cmbL4 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbL3 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbL2 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbL1 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_sba_label_4 = New System.Windows.Forms.TextBox()
        Me.txt_sba_label_3 = New System.Windows.Forms.TextBox()
        Me.txt_sba_label_2 = New System.Windows.Forms.TextBox()
        Me.txt_sba_label_1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.txt_raw_es_label = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label7.Location = New System.Drawing.Point(2, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 14)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "SBA Parameters"
        '
        'cmdSBAParameters
        '
        Me.cmdSBAParameters.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSBAParameters.BackColor = System.Drawing.Color.White
        Me.cmdSBAParameters.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSBAParameters.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSBAParameters.ForeColor = System.Drawing.Color.Teal
        Me.cmdSBAParameters.Image = CType(resources.GetObject("cmdSBAParameters.Image"), System.Drawing.Image)
        Me.cmdSBAParameters.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSBAParameters.Location = New System.Drawing.Point(281, 164)
        Me.cmdSBAParameters.Name = "cmdSBAParameters"
        Me.cmdSBAParameters.Size = New System.Drawing.Size(180, 22)
        Me.cmdSBAParameters.TabIndex = 154
        Me.cmdSBAParameters.Text = "Set SBA Parameters and Close"
        Me.cmdSBAParameters.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSBAParameters.UseVisualStyleBackColor = False
        '
        'cmbL4
        '
        Me.cmbL4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL4.FormattingEnabled = True
        Me.cmbL4.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL4.Location = New System.Drawing.Point(448, 74)
        Me.cmbL4.Name = "cmbL4"
        Me.cmbL4.Size = New System.Drawing.Size(55, 21)
        Me.cmbL4.TabIndex = 247
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label18.Location = New System.Drawing.Point(445, 55)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 16)
        Me.Label18.TabIndex = 246
        Me.Label18.Text = "Limit"
        '
        'cmbL3
        '
        Me.cmbL3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL3.FormattingEnabled = True
        Me.cmbL3.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL3.Location = New System.Drawing.Point(448, 28)
        Me.cmbL3.Name = "cmbL3"
        Me.cmbL3.Size = New System.Drawing.Size(55, 21)
        Me.cmbL3.TabIndex = 245
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label19.Location = New System.Drawing.Point(445, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 16)
        Me.Label19.TabIndex = 244
        Me.Label19.Text = "Limit"
        '
        'cmbL2
        '
        Me.cmbL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL2.FormattingEnabled = True
        Me.cmbL2.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL2.Location = New System.Drawing.Point(197, 74)
        Me.cmbL2.Name = "cmbL2"
        Me.cmbL2.Size = New System.Drawing.Size(55, 21)
        Me.cmbL2.TabIndex = 243
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label17.Location = New System.Drawing.Point(194, 55)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 16)
        Me.Label17.TabIndex = 242
        Me.Label17.Text = "Limit"
        '
        'cmbL1
        '
        Me.cmbL1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbL1.FormattingEnabled = True
        Me.cmbL1.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cmbL1.Location = New System.Drawing.Point(197, 28)
        Me.cmbL1.Name = "cmbL1"
        Me.cmbL1.Size = New System.Drawing.Size(55, 21)
        Me.cmbL1.TabIndex = 241
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label16.Location = New System.Drawing.Point(194, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 16)
        Me.Label16.TabIndex = 240
        Me.Label16.Text = "Limit"
        '
        'txt_sba_label_4
        '
        Me.txt_sba_label_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_4.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_4.Location = New System.Drawing.Point(284, 77)
        Me.txt_sba_label_4.Name = "txt_sba_label_4"
        Me.txt_sba_label_4.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_4.TabIndex = 239
        Me.txt_sba_label_4.Text = "Project Home Work  (20%)"
        '
        'txt_sba_label_3
        '
        Me.txt_sba_label_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_3.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_3.Location = New System.Drawing.Point(284, 33)
        Me.txt_sba_label_3.Name = "txt_sba_label_3"
        Me.txt_sba_label_3.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_3.TabIndex = 238
        Me.txt_sba_label_3.Text = "Individual Class Test (30%)"
        '
        'txt_sba_label_2
        '
        Me.txt_sba_label_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_2.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_2.Location = New System.Drawing.Point(33, 77)
        Me.txt_sba_label_2.Name = "txt_sba_label_2"
        Me.txt_sba_label_2.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_2.TabIndex = 237
        Me.txt_sba_label_2.Text = "Group Exercise (20%)"
        '
        'txt_sba_label_1
        '
        Me.txt_sba_label_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_sba_label_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sba_label_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sba_label_1.ForeColor = System.Drawing.Color.Maroon
        Me.txt_sba_label_1.Location = New System.Drawing.Point(33, 31)
        Me.txt_sba_label_1.Name = "txt_sba_label_1"
        Me.txt_sba_label_1.Size = New System.Drawing.Size(161, 14)
        Me.txt_sba_label_1.TabIndex = 236
        Me.txt_sba_label_1.Text = "Individual Class Test (30%)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label14.Location = New System.Drawing.Point(281, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 14)
        Me.Label14.TabIndex = 235
        Me.Label14.Text = "SBA Group 4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label15.Location = New System.Drawing.Point(281, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 14)
        Me.Label15.TabIndex = 234
        Me.Label15.Text = "SBA Group 3"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label13.Location = New System.Drawing.Point(30, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 14)
        Me.Label13.TabIndex = 233
        Me.Label13.Text = "SBA Group 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label1.Location = New System.Drawing.Point(30, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 14)
        Me.Label1.TabIndex = 232
        Me.Label1.Text = "SBA Group 1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.cmbL4)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.cmbL3)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.cmbL2)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.cmbL1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txt_sba_label_4)
        Me.Panel1.Controls.Add(Me.txt_sba_label_3)
        Me.Panel1.Controls.Add(Me.txt_sba_label_2)
        Me.Panel1.Controls.Add(Me.txt_sba_label_1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(-1, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(517, 104)
        Me.Panel1.TabIndex = 256
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(15, 77)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox3.TabIndex = 251
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(15, 31)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox4.TabIndex = 250
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(266, 77)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox2.TabIndex = 249
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(266, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox1.TabIndex = 248
        Me.PictureBox1.TabStop = False
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.Color.White
        Me.cmdOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Teal
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(461, 164)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(50, 22)
        Me.cmdOk.TabIndex = 257
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 13)
        Me.Label2.TabIndex = 258
        Me.Label2.Text = "Raw Exam Score Label"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.txt_raw_es_label)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Panel2.Location = New System.Drawing.Point(4, 133)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(507, 29)
        Me.Panel2.TabIndex = 259
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.CadetBlue
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(174, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox5.TabIndex = 260
        Me.PictureBox5.TabStop = False
        '
        'txt_raw_es_label
        '
        Me.txt_raw_es_label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_raw_es_label.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_raw_es_label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_raw_es_label.ForeColor = System.Drawing.Color.Maroon
        Me.txt_raw_es_label.Location = New System.Drawing.Point(188, 8)
        Me.txt_raw_es_label.Name = "txt_raw_es_label"
        Me.txt_raw_es_label.Size = New System.Drawing.Size(306, 14)
        Me.txt_raw_es_label.TabIndex = 259
        Me.txt_raw_es_label.Text = "Group Exercise (20%)"
        Me.txt_raw_es_label.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmSBAPar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(515, 190)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdSBAParameters)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSBAPar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdSBAParameters As System.Windows.Forms.Button
    Friend WithEvents cmbL4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbL3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbL2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbL1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_sba_label_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_sba_label_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_sba_label_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_sba_label_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_raw_es_label As System.Windows.Forms.TextBox
End Class
