<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployeeSchoolTime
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployeeSchoolTime))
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
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.dateTo = New System.Windows.Forms.DateTimePicker
        Me.cmdCheck = New System.Windows.Forms.Button
        Me.panelDetails = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmbEntryStatus = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtHoursWorked = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.dateFrom = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dateTimeOut = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.dateTimeIn = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbCheckedOut = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbCheckedIn = New System.Windows.Forms.ComboBox
        Me.picEmployee = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.lblTeacher = New System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdAdminLogin = New System.Windows.Forms.Button
        Me.cmdv = New System.Windows.Forms.Button
        Me.cmdVerify = New System.Windows.Forms.Button
        Me.ToolTipFeeMgt = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenPictureDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sPanel.SuspendLayout()
        Me.panelDetails.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(441, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "EMPLOYEE ATTENDANCE"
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
        Me.sPanel.Controls.Add(Me.cmdDelete)
        Me.sPanel.Controls.Add(Me.cmdClose)
        Me.sPanel.Controls.Add(Me.dateTo)
        Me.sPanel.Controls.Add(Me.cmdCheck)
        Me.sPanel.Controls.Add(Me.panelDetails)
        Me.sPanel.Controls.Add(Me.cmdSave)
        Me.sPanel.Controls.Add(Me.Panel17)
        Me.sPanel.Controls.Add(Me.Label1)
        Me.sPanel.Location = New System.Drawing.Point(133, 110)
        Me.sPanel.Name = "sPanel"
        Me.sPanel.Size = New System.Drawing.Size(595, 250)
        Me.sPanel.TabIndex = 0
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.Color.AliceBlue
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Teal
        Me.cmdDelete.Location = New System.Drawing.Point(325, 221)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(63, 24)
        Me.cmdDelete.TabIndex = 213
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        Me.cmdDelete.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.AliceBlue
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Teal
        Me.cmdClose.Location = New System.Drawing.Point(541, 221)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(49, 24)
        Me.cmdClose.TabIndex = 212
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'dateTo
        '
        Me.dateTo.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTo.CustomFormat = "dd-MMM-yy H:mm:ss"
        Me.dateTo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTo.Location = New System.Drawing.Point(3, 223)
        Me.dateTo.Name = "dateTo"
        Me.dateTo.Size = New System.Drawing.Size(172, 20)
        Me.dateTo.TabIndex = 166
        Me.dateTo.Visible = False
        '
        'cmdCheck
        '
        Me.cmdCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCheck.BackColor = System.Drawing.Color.AliceBlue
        Me.cmdCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCheck.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheck.ForeColor = System.Drawing.Color.Teal
        Me.cmdCheck.Location = New System.Drawing.Point(452, 221)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(88, 24)
        Me.cmdCheck.TabIndex = 211
        Me.cmdCheck.Text = "&Verify"
        Me.cmdCheck.UseVisualStyleBackColor = False
        '
        'panelDetails
        '
        Me.panelDetails.BackColor = System.Drawing.Color.LightSteelBlue
        Me.panelDetails.Controls.Add(Me.Panel3)
        Me.panelDetails.Controls.Add(Me.Panel2)
        Me.panelDetails.Controls.Add(Me.Panel1)
        Me.panelDetails.Controls.Add(Me.picEmployee)
        Me.panelDetails.Controls.Add(Me.Panel7)
        Me.panelDetails.Location = New System.Drawing.Point(2, 93)
        Me.panelDetails.Name = "panelDetails"
        Me.panelDetails.Size = New System.Drawing.Size(590, 125)
        Me.panelDetails.TabIndex = 1
        Me.panelDetails.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.Controls.Add(Me.cmbEntryStatus)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.txtHoursWorked)
        Me.Panel3.Location = New System.Drawing.Point(116, 66)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(246, 55)
        Me.Panel3.TabIndex = 180
        '
        'cmbEntryStatus
        '
        Me.cmbEntryStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryStatus.Enabled = False
        Me.cmbEntryStatus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEntryStatus.ForeColor = System.Drawing.Color.Maroon
        Me.cmbEntryStatus.FormattingEnabled = True
        Me.cmbEntryStatus.Items.AddRange(New Object() {"", "System Error", "Employee Error", "Good", "Late", "On time"})
        Me.cmbEntryStatus.Location = New System.Drawing.Point(107, 25)
        Me.cmbEntryStatus.Name = "cmbEntryStatus"
        Me.cmbEntryStatus.Size = New System.Drawing.Size(130, 21)
        Me.cmbEntryStatus.TabIndex = 173
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label7.Location = New System.Drawing.Point(104, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 18)
        Me.Label7.TabIndex = 172
        Me.Label7.Text = "Entry Status"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label6.Location = New System.Drawing.Point(6, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 170
        Me.Label6.Text = "Hours Worked"
        '
        'txtHoursWorked
        '
        Me.txtHoursWorked.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHoursWorked.Location = New System.Drawing.Point(9, 25)
        Me.txtHoursWorked.Name = "txtHoursWorked"
        Me.txtHoursWorked.ReadOnly = True
        Me.txtHoursWorked.Size = New System.Drawing.Size(87, 21)
        Me.txtHoursWorked.TabIndex = 166
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.Controls.Add(Me.dateFrom)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Location = New System.Drawing.Point(116, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(246, 60)
        Me.Panel2.TabIndex = 179
        '
        'dateFrom
        '
        Me.dateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateFrom.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateFrom.CustomFormat = "dd-MMM-yyyy"
        Me.dateFrom.Enabled = False
        Me.dateFrom.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.dateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFrom.Location = New System.Drawing.Point(25, 25)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Size = New System.Drawing.Size(120, 23)
        Me.dateFrom.TabIndex = 165
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label25.Location = New System.Drawing.Point(22, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 18)
        Me.Label25.TabIndex = 164
        Me.Label25.Text = "Date"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.dateTimeOut)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.dateTimeIn)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.cmbCheckedOut)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbCheckedIn)
        Me.Panel1.Location = New System.Drawing.Point(365, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(221, 118)
        Me.Panel1.TabIndex = 178
        '
        'dateTimeOut
        '
        Me.dateTimeOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateTimeOut.CustomFormat = "dd-MMM-yy H:mm:ss"
        Me.dateTimeOut.Enabled = False
        Me.dateTimeOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTimeOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTimeOut.Location = New System.Drawing.Point(69, 88)
        Me.dateTimeOut.Name = "dateTimeOut"
        Me.dateTimeOut.Size = New System.Drawing.Size(142, 21)
        Me.dateTimeOut.TabIndex = 177
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label8.Location = New System.Drawing.Point(4, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 18)
        Me.Label8.TabIndex = 176
        Me.Label8.Text = "Time Out"
        '
        'dateTimeIn
        '
        Me.dateTimeIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateTimeIn.CustomFormat = "dd-MMM-yy H:mm:ss"
        Me.dateTimeIn.Enabled = False
        Me.dateTimeIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTimeIn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTimeIn.Location = New System.Drawing.Point(69, 62)
        Me.dateTimeIn.Name = "dateTimeIn"
        Me.dateTimeIn.Size = New System.Drawing.Size(142, 21)
        Me.dateTimeIn.TabIndex = 171
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(52, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 18)
        Me.Label9.TabIndex = 175
        Me.Label9.Text = "Checked Out?"
        '
        'cmbCheckedOut
        '
        Me.cmbCheckedOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCheckedOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCheckedOut.Enabled = False
        Me.cmbCheckedOut.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCheckedOut.ForeColor = System.Drawing.Color.Maroon
        Me.cmbCheckedOut.FormattingEnabled = True
        Me.cmbCheckedOut.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbCheckedOut.Location = New System.Drawing.Point(140, 36)
        Me.cmbCheckedOut.Name = "cmbCheckedOut"
        Me.cmbCheckedOut.Size = New System.Drawing.Size(71, 21)
        Me.cmbCheckedOut.TabIndex = 174
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label5.Location = New System.Drawing.Point(14, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 18)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = "Time In"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(62, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 18)
        Me.Label2.TabIndex = 168
        Me.Label2.Text = "Checked In?"
        '
        'cmbCheckedIn
        '
        Me.cmbCheckedIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCheckedIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCheckedIn.Enabled = False
        Me.cmbCheckedIn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCheckedIn.ForeColor = System.Drawing.Color.Maroon
        Me.cmbCheckedIn.FormattingEnabled = True
        Me.cmbCheckedIn.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbCheckedIn.Location = New System.Drawing.Point(140, 10)
        Me.cmbCheckedIn.Name = "cmbCheckedIn"
        Me.cmbCheckedIn.Size = New System.Drawing.Size(71, 21)
        Me.cmbCheckedIn.TabIndex = 167
        '
        'picEmployee
        '
        Me.picEmployee.BackColor = System.Drawing.Color.Silver
        Me.picEmployee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picEmployee.Image = My.Resources.Resources.male
        Me.picEmployee.InitialImage = CType(resources.GetObject("picEmployee.InitialImage"), System.Drawing.Image)
        Me.picEmployee.Location = New System.Drawing.Point(6, 10)
        Me.picEmployee.Name = "picEmployee"
        Me.picEmployee.Size = New System.Drawing.Size(89, 104)
        Me.picEmployee.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEmployee.TabIndex = 152
        Me.picEmployee.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Lavender
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(110, 118)
        Me.Panel7.TabIndex = 154
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.AliceBlue
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(388, 221)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(63, 24)
        Me.cmdSave.TabIndex = 163
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = False
        Me.cmdSave.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel17.Controls.Add(Me.lblTeacher)
        Me.Panel17.Controls.Add(Me.lblResult)
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Controls.Add(Me.txtPassword)
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Controls.Add(Me.cmdAdminLogin)
        Me.Panel17.Controls.Add(Me.cmdv)
        Me.Panel17.Controls.Add(Me.cmdVerify)
        Me.Panel17.Location = New System.Drawing.Point(2, 30)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(590, 62)
        Me.Panel17.TabIndex = 0
        '
        'lblTeacher
        '
        Me.lblTeacher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTeacher.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeacher.ForeColor = System.Drawing.Color.Olive
        Me.lblTeacher.Location = New System.Drawing.Point(233, 3)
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
        Me.lblResult.Location = New System.Drawing.Point(427, 43)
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
        Me.Label4.Location = New System.Drawing.Point(80, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 160
        Me.Label4.Text = "Enter Password to continue"
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.ForeColor = System.Drawing.Color.Maroon
        Me.txtPassword.Location = New System.Drawing.Point(225, 24)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(123, 20)
        Me.txtPassword.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(81, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 157
        Me.Label3.Text = "VERIFICATION"
        '
        'cmdAdminLogin
        '
        Me.cmdAdminLogin.BackColor = System.Drawing.Color.White
        Me.cmdAdminLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdAdminLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdminLogin.ForeColor = System.Drawing.Color.Teal
        Me.cmdAdminLogin.Image = CType(resources.GetObject("cmdAdminLogin.Image"), System.Drawing.Image)
        Me.cmdAdminLogin.Location = New System.Drawing.Point(4, 5)
        Me.cmdAdminLogin.Name = "cmdAdminLogin"
        Me.cmdAdminLogin.Size = New System.Drawing.Size(65, 53)
        Me.cmdAdminLogin.TabIndex = 8
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdAdminLogin, "Login with Admin password to enable Entry Status")
        Me.cmdAdminLogin.UseVisualStyleBackColor = False
        '
        'cmdv
        '
        Me.cmdv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdv.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdv.ForeColor = System.Drawing.Color.Teal
        Me.cmdv.Image = CType(resources.GetObject("cmdv.Image"), System.Drawing.Image)
        Me.cmdv.Location = New System.Drawing.Point(528, 4)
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
        Me.cmdVerify.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdVerify.Location = New System.Drawing.Point(349, 24)
        Me.cmdVerify.Name = "cmdVerify"
        Me.cmdVerify.Size = New System.Drawing.Size(27, 20)
        Me.cmdVerify.TabIndex = 1
        Me.ToolTipFeeMgt.SetToolTip(Me.cmdVerify, "Submit Password")
        Me.cmdVerify.UseVisualStyleBackColor = False
        '
        'OpenPictureDialog
        '
        Me.OpenPictureDialog.FileName = "OpenFileDialog1"
        '
        'frmEmployeeSchoolTime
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmployeeSchoolTime"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sPanel.ResumeLayout(False)
        Me.panelDetails.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents cmdVerify As System.Windows.Forms.Button
    Friend WithEvents panelDetails As System.Windows.Forms.Panel
    Friend WithEvents cmdv As System.Windows.Forms.Button
    Friend WithEvents cmdAdminLogin As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents picEmployee As System.Windows.Forms.PictureBox
    Friend WithEvents lblTeacher As System.Windows.Forms.Label
    Friend WithEvents dateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtHoursWorked As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbCheckedIn As System.Windows.Forms.ComboBox
    Friend WithEvents dateTimeIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbEntryStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdCheck As System.Windows.Forms.Button
    Friend WithEvents dateTimeOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbCheckedOut As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
End Class
