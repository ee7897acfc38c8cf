<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountManager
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBaseAccountID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBaseAccountName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBaseAccountNote = New System.Windows.Forms.TextBox()
        Me.cmdCreateBase = New System.Windows.Forms.Button()
        Me.cmdUpdateBase = New System.Windows.Forms.Button()
        Me.cmdDeleteBase = New System.Windows.Forms.Button()
        Me.dgBaseAccounts = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAccountID = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAccountName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbAccountWeight = New System.Windows.Forms.ComboBox()
        Me.chkEditable = New System.Windows.Forms.CheckBox()
        Me.chkInvolvesStudents = New System.Windows.Forms.CheckBox()
        Me.cmdCreate = New System.Windows.Forms.Button()
        Me.cmdUpdate = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.dgAccounts = New System.Windows.Forms.DataGridView()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.v11Connection = New System.Data.OleDb.OleDbConnection()
        Me.v11Command = New System.Data.OleDb.OleDbCommand()
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgBaseAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.cmdClose)
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 438)
        Me.Panel1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Honeydew
        Me.lblTitle.Location = New System.Drawing.Point(6, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(160, 22)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Manage Accounts"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtBaseAccountID)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtBaseAccountName)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtBaseAccountNote)
        Me.GroupBox1.Controls.Add(Me.cmdCreateBase)
        Me.GroupBox1.Controls.Add(Me.cmdUpdateBase)
        Me.GroupBox1.Controls.Add(Me.cmdDeleteBase)
        Me.GroupBox1.Controls.Add(Me.dgBaseAccounts)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 390)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Base Accounts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Base Account ID"
        '
        'txtBaseAccountID
        '
        Me.txtBaseAccountID.BackColor = System.Drawing.Color.AliceBlue
        Me.txtBaseAccountID.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseAccountID.ForeColor = System.Drawing.Color.Blue
        Me.txtBaseAccountID.Location = New System.Drawing.Point(130, 21)
        Me.txtBaseAccountID.Name = "txtBaseAccountID"
        Me.txtBaseAccountID.ReadOnly = True
        Me.txtBaseAccountID.Size = New System.Drawing.Size(90, 23)
        Me.txtBaseAccountID.TabIndex = 2
        Me.txtBaseAccountID.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Name"
        '
        'txtBaseAccountName
        '
        Me.txtBaseAccountName.BackColor = System.Drawing.Color.AliceBlue
        Me.txtBaseAccountName.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseAccountName.ForeColor = System.Drawing.Color.Blue
        Me.txtBaseAccountName.Location = New System.Drawing.Point(130, 53)
        Me.txtBaseAccountName.Name = "txtBaseAccountName"
        Me.txtBaseAccountName.Size = New System.Drawing.Size(246, 23)
        Me.txtBaseAccountName.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Description"
        '
        'txtBaseAccountNote
        '
        Me.txtBaseAccountNote.BackColor = System.Drawing.Color.AliceBlue
        Me.txtBaseAccountNote.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseAccountNote.ForeColor = System.Drawing.Color.Blue
        Me.txtBaseAccountNote.Location = New System.Drawing.Point(130, 85)
        Me.txtBaseAccountNote.Name = "txtBaseAccountNote"
        Me.txtBaseAccountNote.Size = New System.Drawing.Size(246, 23)
        Me.txtBaseAccountNote.TabIndex = 6
        '
        'cmdCreateBase
        '
        Me.cmdCreateBase.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdCreateBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCreateBase.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCreateBase.Location = New System.Drawing.Point(130, 128)
        Me.cmdCreateBase.Name = "cmdCreateBase"
        Me.cmdCreateBase.Size = New System.Drawing.Size(80, 30)
        Me.cmdCreateBase.TabIndex = 7
        Me.cmdCreateBase.Text = "C&reate"
        Me.cmdCreateBase.UseVisualStyleBackColor = False
        '
        'cmdUpdateBase
        '
        Me.cmdUpdateBase.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdUpdateBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUpdateBase.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateBase.Location = New System.Drawing.Point(213, 128)
        Me.cmdUpdateBase.Name = "cmdUpdateBase"
        Me.cmdUpdateBase.Size = New System.Drawing.Size(80, 30)
        Me.cmdUpdateBase.TabIndex = 8
        Me.cmdUpdateBase.Text = "&Update"
        Me.cmdUpdateBase.UseVisualStyleBackColor = False
        '
        'cmdDeleteBase
        '
        Me.cmdDeleteBase.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdDeleteBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDeleteBase.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeleteBase.Location = New System.Drawing.Point(296, 128)
        Me.cmdDeleteBase.Name = "cmdDeleteBase"
        Me.cmdDeleteBase.Size = New System.Drawing.Size(80, 30)
        Me.cmdDeleteBase.TabIndex = 9
        Me.cmdDeleteBase.Text = "&Delete"
        Me.cmdDeleteBase.UseVisualStyleBackColor = False
        '
        'dgBaseAccounts
        '
        Me.dgBaseAccounts.AllowUserToAddRows = False
        Me.dgBaseAccounts.AllowUserToDeleteRows = False
        Me.dgBaseAccounts.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgBaseAccounts.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.dgBaseAccounts.Location = New System.Drawing.Point(8, 176)
        Me.dgBaseAccounts.MultiSelect = False
        Me.dgBaseAccounts.Name = "dgBaseAccounts"
        Me.dgBaseAccounts.ReadOnly = True
        Me.dgBaseAccounts.RowHeadersVisible = False
        Me.dgBaseAccounts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBaseAccounts.Size = New System.Drawing.Size(368, 206)
        Me.dgBaseAccounts.TabIndex = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtAccountID)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtAccountName)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.cmbAccountWeight)
        Me.GroupBox2.Controls.Add(Me.chkEditable)
        Me.GroupBox2.Controls.Add(Me.chkInvolvesStudents)
        Me.GroupBox2.Controls.Add(Me.cmdCreate)
        Me.GroupBox2.Controls.Add(Me.cmdUpdate)
        Me.GroupBox2.Controls.Add(Me.cmdDelete)
        Me.GroupBox2.Controls.Add(Me.dgAccounts)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(400, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(384, 390)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Accounts under the base account"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 18)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Account ID"
        '
        'txtAccountID
        '
        Me.txtAccountID.BackColor = System.Drawing.Color.AliceBlue
        Me.txtAccountID.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountID.ForeColor = System.Drawing.Color.Blue
        Me.txtAccountID.Location = New System.Drawing.Point(130, 21)
        Me.txtAccountID.Name = "txtAccountID"
        Me.txtAccountID.ReadOnly = True
        Me.txtAccountID.Size = New System.Drawing.Size(90, 23)
        Me.txtAccountID.TabIndex = 12
        Me.txtAccountID.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 18)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Account Name"
        '
        'txtAccountName
        '
        Me.txtAccountName.BackColor = System.Drawing.Color.AliceBlue
        Me.txtAccountName.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountName.ForeColor = System.Drawing.Color.Blue
        Me.txtAccountName.Location = New System.Drawing.Point(130, 53)
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(246, 23)
        Me.txtAccountName.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(8, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 18)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Weight"
        '
        'cmbAccountWeight
        '
        Me.cmbAccountWeight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccountWeight.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbAccountWeight.FormattingEnabled = True
        Me.cmbAccountWeight.Items.AddRange(New Object() {"10", "20"})
        Me.cmbAccountWeight.Location = New System.Drawing.Point(130, 85)
        Me.cmbAccountWeight.Name = "cmbAccountWeight"
        Me.cmbAccountWeight.Size = New System.Drawing.Size(57, 26)
        Me.cmbAccountWeight.TabIndex = 16
        '
        'chkEditable
        '
        Me.chkEditable.AutoSize = True
        Me.chkEditable.Location = New System.Drawing.Point(196, 88)
        Me.chkEditable.Name = "chkEditable"
        Me.chkEditable.Size = New System.Drawing.Size(130, 22)
        Me.chkEditable.TabIndex = 17
        Me.chkEditable.Text = "Account Editable?"
        Me.chkEditable.UseVisualStyleBackColor = True
        '
        'chkInvolvesStudents
        '
        Me.chkInvolvesStudents.AutoSize = True
        Me.chkInvolvesStudents.Location = New System.Drawing.Point(8, 134)
        Me.chkInvolvesStudents.Name = "chkInvolvesStudents"
        Me.chkInvolvesStudents.Size = New System.Drawing.Size(120, 22)
        Me.chkInvolvesStudents.TabIndex = 18
        Me.chkInvolvesStudents.Text = "Involves Students?"
        Me.chkInvolvesStudents.UseVisualStyleBackColor = True
        '
        'cmdCreate
        '
        Me.cmdCreate.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCreate.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCreate.Location = New System.Drawing.Point(130, 128)
        Me.cmdCreate.Name = "cmdCreate"
        Me.cmdCreate.Size = New System.Drawing.Size(80, 30)
        Me.cmdCreate.TabIndex = 19
        Me.cmdCreate.Text = "&Create"
        Me.cmdCreate.UseVisualStyleBackColor = False
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUpdate.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(213, 128)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(80, 30)
        Me.cmdUpdate.TabIndex = 20
        Me.cmdUpdate.Text = "U&pdate"
        Me.cmdUpdate.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDelete.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(296, 128)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 30)
        Me.cmdDelete.TabIndex = 21
        Me.cmdDelete.Text = "D&elete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'dgAccounts
        '
        Me.dgAccounts.AllowUserToAddRows = False
        Me.dgAccounts.AllowUserToDeleteRows = False
        Me.dgAccounts.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgAccounts.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.dgAccounts.Location = New System.Drawing.Point(8, 176)
        Me.dgAccounts.MultiSelect = False
        Me.dgAccounts.Name = "dgAccounts"
        Me.dgAccounts.ReadOnly = True
        Me.dgAccounts.RowHeadersVisible = False
        Me.dgAccounts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAccounts.Size = New System.Drawing.Size(368, 206)
        Me.dgAccounts.TabIndex = 22
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(704, 402)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 30)
        Me.cmdClose.TabIndex = 23
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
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
        'frmAccountManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(792, 466)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAccountManager"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manage Accounts"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgBaseAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBaseAccountID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBaseAccountName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBaseAccountNote As System.Windows.Forms.TextBox
    Friend WithEvents cmdCreateBase As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateBase As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteBase As System.Windows.Forms.Button
    Friend WithEvents dgBaseAccounts As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAccountID As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbAccountWeight As System.Windows.Forms.ComboBox
    Friend WithEvents chkEditable As System.Windows.Forms.CheckBox
    Friend WithEvents chkInvolvesStudents As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCreate As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents dgAccounts As System.Windows.Forms.DataGridView
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
End Class
