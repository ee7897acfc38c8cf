<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeCheckIn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimeCheckIn))
        Me.cmbMinute = New System.Windows.Forms.ComboBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11DataSet = New System.Data.DataSet
        Me.cmbHour = New System.Windows.Forms.ComboBox
        Me.panel_Employee = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.panel_Student = New System.Windows.Forms.Panel
        Me.chkAttendanceOption = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbAttendance = New System.Windows.Forms.ComboBox
        Me.panel_SBA = New System.Windows.Forms.Panel
        Me.chkEnableSBA = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_Employee.SuspendLayout()
        Me.panel_Student.SuspendLayout()
        Me.panel_SBA.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbMinute
        '
        Me.cmbMinute.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMinute.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMinute.ForeColor = System.Drawing.Color.Teal
        Me.cmbMinute.FormattingEnabled = True
        Me.cmbMinute.Items.AddRange(New Object() {"0", "15", "30", "45"})
        Me.cmbMinute.Location = New System.Drawing.Point(195, 25)
        Me.cmbMinute.Name = "cmbMinute"
        Me.cmbMinute.Size = New System.Drawing.Size(61, 21)
        Me.cmbMinute.TabIndex = 2
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(292, 113)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(55, 26)
        Me.cmdClose.TabIndex = 13
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.White
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(199, 113)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(93, 26)
        Me.cmdSave.TabIndex = 11
        Me.cmdSave.Text = "&Save and Close"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'v11DataAdapter
        '
        Me.v11DataAdapter.DeleteCommand = Me.v11Command
        Me.v11DataAdapter.InsertCommand = Me.v11Command
        Me.v11DataAdapter.SelectCommand = Me.v11Command
        Me.v11DataAdapter.UpdateCommand = Me.v11Command
        '
        'v11Command
        '
        Me.v11Command.Connection = Me.v11Connection
        '
        'v11DataSet
        '
        Me.v11DataSet.DataSetName = "NewDataSet"
        '
        'cmbHour
        '
        Me.cmbHour.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHour.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHour.ForeColor = System.Drawing.Color.Teal
        Me.cmbHour.FormattingEnabled = True
        Me.cmbHour.Items.AddRange(New Object() {"6", "7", "8", "9"})
        Me.cmbHour.Location = New System.Drawing.Point(122, 25)
        Me.cmbHour.Name = "cmbHour"
        Me.cmbHour.Size = New System.Drawing.Size(60, 21)
        Me.cmbHour.TabIndex = 0
        '
        'panel_Employee
        '
        Me.panel_Employee.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_Employee.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel_Employee.Controls.Add(Me.Label2)
        Me.panel_Employee.Controls.Add(Me.Label3)
        Me.panel_Employee.Controls.Add(Me.Label1)
        Me.panel_Employee.Controls.Add(Me.cmbHour)
        Me.panel_Employee.Controls.Add(Me.cmbMinute)
        Me.panel_Employee.Location = New System.Drawing.Point(-1, 25)
        Me.panel_Employee.Name = "panel_Employee"
        Me.panel_Employee.Size = New System.Drawing.Size(355, 82)
        Me.panel_Employee.TabIndex = 7
        Me.panel_Employee.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Brown
        Me.Label2.Location = New System.Drawing.Point(217, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "minute"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(155, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "hour"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(81, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 18)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Time"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.GhostWhite
        Me.lblTitle.Location = New System.Drawing.Point(2, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(40, 20)
        Me.lblTitle.TabIndex = 157
        Me.lblTitle.Text = "Title"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panel_Student
        '
        Me.panel_Student.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_Student.BackColor = System.Drawing.Color.LightGray
        Me.panel_Student.Controls.Add(Me.chkAttendanceOption)
        Me.panel_Student.Controls.Add(Me.Label5)
        Me.panel_Student.Controls.Add(Me.Label6)
        Me.panel_Student.Controls.Add(Me.cmbAttendance)
        Me.panel_Student.Location = New System.Drawing.Point(-1, 25)
        Me.panel_Student.Name = "panel_Student"
        Me.panel_Student.Size = New System.Drawing.Size(355, 82)
        Me.panel_Student.TabIndex = 158
        Me.panel_Student.Visible = False
        '
        'chkAttendanceOption
        '
        Me.chkAttendanceOption.AutoSize = True
        Me.chkAttendanceOption.Location = New System.Drawing.Point(7, 7)
        Me.chkAttendanceOption.Name = "chkAttendanceOption"
        Me.chkAttendanceOption.Size = New System.Drawing.Size(241, 17)
        Me.chkAttendanceOption.TabIndex = 8
        Me.chkAttendanceOption.Text = "Enable Automatic Student Attendance"
        Me.chkAttendanceOption.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Brown
        Me.Label5.Location = New System.Drawing.Point(31, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(298, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "[to be used on students' terminal reports for attendance]"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 18)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Attendance Status"
        '
        'cmbAttendance
        '
        Me.cmbAttendance.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAttendance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttendance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAttendance.ForeColor = System.Drawing.Color.Teal
        Me.cmbAttendance.FormattingEnabled = True
        Me.cmbAttendance.Location = New System.Drawing.Point(136, 29)
        Me.cmbAttendance.Name = "cmbAttendance"
        Me.cmbAttendance.Size = New System.Drawing.Size(182, 21)
        Me.cmbAttendance.TabIndex = 0
        '
        'panel_SBA
        '
        Me.panel_SBA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_SBA.BackColor = System.Drawing.Color.LightGray
        Me.panel_SBA.Controls.Add(Me.chkEnableSBA)
        Me.panel_SBA.Controls.Add(Me.Label4)
        Me.panel_SBA.Location = New System.Drawing.Point(-1, 25)
        Me.panel_SBA.Name = "panel_SBA"
        Me.panel_SBA.Size = New System.Drawing.Size(355, 82)
        Me.panel_SBA.TabIndex = 159
        Me.panel_SBA.Visible = False
        '
        'chkEnableSBA
        '
        Me.chkEnableSBA.AutoSize = True
        Me.chkEnableSBA.Location = New System.Drawing.Point(28, 7)
        Me.chkEnableSBA.Name = "chkEnableSBA"
        Me.chkEnableSBA.Size = New System.Drawing.Size(302, 17)
        Me.chkEnableSBA.TabIndex = 8
        Me.chkEnableSBA.Text = "Enable Subject School Based Assessment (SBA)"
        Me.chkEnableSBA.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Brown
        Me.Label4.Location = New System.Drawing.Point(44, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(268, 48)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "[Defines default SBA settings for all Subjects." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This can be overwritten for individual class sub" & _
            "jects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the term forms in Administration]"
        '
        'frmTimeCheckIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(353, 145)
        Me.ControlBox = False
        Me.Controls.Add(Me.panel_SBA)
        Me.Controls.Add(Me.panel_Student)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.panel_Employee)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Teal
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimeCheckIn"
        Me.Opacity = 0.95
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_Employee.ResumeLayout(False)
        Me.panel_Employee.PerformLayout()
        Me.panel_Student.ResumeLayout(False)
        Me.panel_Student.PerformLayout()
        Me.panel_SBA.ResumeLayout(False)
        Me.panel_SBA.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbMinute As System.Windows.Forms.ComboBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmbHour As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panel_Employee As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents panel_Student As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbAttendance As System.Windows.Forms.ComboBox
    Friend WithEvents chkAttendanceOption As System.Windows.Forms.CheckBox
    Friend WithEvents panel_SBA As System.Windows.Forms.Panel
    Friend WithEvents chkEnableSBA As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
