<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfessionalLook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProfessionalLook))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.cmdFeesSetup = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdAccounts = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.picLogoCrest = New System.Windows.Forms.PictureBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.command = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.cmdLookupTerm = New System.Windows.Forms.Button
        Me.cmdServer = New System.Windows.Forms.Button
        Me.cmdDatabase = New System.Windows.Forms.Button
        Me.cmdQuickSettings = New System.Windows.Forms.Button
        Me.cmdUsers = New System.Windows.Forms.Button
        Me.cmdMemos = New System.Windows.Forms.Button
        Me.cmdOptions = New System.Windows.Forms.Button
        Me.cmdAdministration = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.panelDashboard = New System.Windows.Forms.Panel
        Me.picEmployees = New System.Windows.Forms.PictureBox
        Me.picRecordTransactions = New System.Windows.Forms.PictureBox
        Me.picInf_ = New System.Windows.Forms.PictureBox
        Me.picPerf_ = New System.Windows.Forms.PictureBox
        Me.picRpt_ = New System.Windows.Forms.PictureBox
        Me.picAssess_ = New System.Windows.Forms.PictureBox
        Me.picEnrol_ = New System.Windows.Forms.PictureBox
        Me.picReg_ = New System.Windows.Forms.PictureBox
        Me.dashboard = New System.Windows.Forms.PictureBox
        Me.pic_tutor = New System.Windows.Forms.PictureBox
        Me.myFinal = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.picFenririo = New System.Windows.Forms.PictureBox
        Me.lblSoftVersion = New System.Windows.Forms.Label
        Me.lblSoftName = New System.Windows.Forms.Label
        Me.TimerDisplayClose = New System.Windows.Forms.Timer(Me.components)
        Me.LovDataSet = New System.Data.DataSet
        Me.LovCommand = New System.Data.OleDb.OleDbCommand
        Me.LovConnection = New System.Data.OleDb.OleDbConnection
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.dashboard_Tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.v11Connection = New System.Data.OleDb.OleDbConnection
        Me.v11DataSet = New System.Data.DataSet
        Me.v11Command = New System.Data.OleDb.OleDbCommand
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.picLogoCrest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelDashboard.SuspendLayout()
        CType(Me.picEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRecordTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInf_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPerf_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRpt_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAssess_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnrol_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picReg_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dashboard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_tutor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.myFinal.SuspendLayout()
        CType(Me.picFenririo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.cmdFeesSetup)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.cmdAccounts)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.cmdExit)
        Me.Panel1.Controls.Add(Me.command)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.cmdLookupTerm)
        Me.Panel1.Controls.Add(Me.cmdServer)
        Me.Panel1.Controls.Add(Me.cmdDatabase)
        Me.Panel1.Controls.Add(Me.cmdQuickSettings)
        Me.Panel1.Controls.Add(Me.cmdUsers)
        Me.Panel1.Controls.Add(Me.cmdMemos)
        Me.Panel1.Controls.Add(Me.cmdOptions)
        Me.Panel1.Controls.Add(Me.cmdAdministration)
        Me.Panel1.Controls.Add(Me.cmdOk)
        Me.Panel1.Controls.Add(Me.panelDashboard)
        Me.Panel1.Controls.Add(Me.pic_tutor)
        Me.Panel1.Controls.Add(Me.myFinal)
        Me.Panel1.Location = New System.Drawing.Point(11, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(948, 540)
        Me.Panel1.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Silver
        Me.Button2.Location = New System.Drawing.Point(886, 379)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 20)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "Alt+F"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'cmdFeesSetup
        '
        Me.cmdFeesSetup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFeesSetup.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFeesSetup.Location = New System.Drawing.Point(787, 376)
        Me.cmdFeesSetup.Name = "cmdFeesSetup"
        Me.cmdFeesSetup.Size = New System.Drawing.Size(150, 26)
        Me.cmdFeesSetup.TabIndex = 44
        Me.cmdFeesSetup.Text = "&Fees Setup"
        Me.cmdFeesSetup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdFeesSetup, "Manage Fees")
        Me.cmdFeesSetup.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Silver
        Me.Button1.Location = New System.Drawing.Point(886, 353)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 20)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Alt+C"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmdAccounts
        '
        Me.cmdAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAccounts.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccounts.Location = New System.Drawing.Point(787, 350)
        Me.cmdAccounts.Name = "cmdAccounts"
        Me.cmdAccounts.Size = New System.Drawing.Size(150, 26)
        Me.cmdAccounts.TabIndex = 42
        Me.cmdAccounts.Text = "A&ccounts Masters"
        Me.cmdAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdAccounts, "Manage Accounts")
        Me.cmdAccounts.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.picLogoCrest)
        Me.Panel2.Location = New System.Drawing.Point(787, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(148, 150)
        Me.Panel2.TabIndex = 41
        '
        'picLogoCrest
        '
        Me.picLogoCrest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogoCrest.Image = CType(resources.GetObject("picLogoCrest.Image"), System.Drawing.Image)
        Me.picLogoCrest.Location = New System.Drawing.Point(15, 12)
        Me.picLogoCrest.Name = "picLogoCrest"
        Me.picLogoCrest.Size = New System.Drawing.Size(118, 126)
        Me.picLogoCrest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogoCrest.TabIndex = 21
        Me.picLogoCrest.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picLogoCrest, "School Crest")
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.BackColor = System.Drawing.Color.SlateGray
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Gainsboro
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.Location = New System.Drawing.Point(863, 458)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(73, 68)
        Me.cmdExit.TabIndex = 40
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.dashboard_Tooltip.SetToolTip(Me.cmdExit, "Exit VallaFen")
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'command
        '
        Me.command.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.command.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.command.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.command.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.command.ForeColor = System.Drawing.Color.Silver
        Me.command.Location = New System.Drawing.Point(886, 171)
        Me.command.Name = "command"
        Me.command.Size = New System.Drawing.Size(48, 20)
        Me.command.TabIndex = 39
        Me.command.Text = "Alt+A"
        Me.command.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button11.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Silver
        Me.Button11.Location = New System.Drawing.Point(886, 197)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(48, 20)
        Me.Button11.TabIndex = 38
        Me.Button11.Text = "Alt+O"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button12.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Silver
        Me.Button12.Location = New System.Drawing.Point(886, 223)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(48, 20)
        Me.Button12.TabIndex = 37
        Me.Button12.Text = "Alt+M"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button8.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Silver
        Me.Button8.Location = New System.Drawing.Point(886, 249)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(48, 20)
        Me.Button8.TabIndex = 36
        Me.Button8.Text = "Alt+U"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button9.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Silver
        Me.Button9.Location = New System.Drawing.Point(886, 275)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 20)
        Me.Button9.TabIndex = 35
        Me.Button9.Text = "Alt+Q"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Silver
        Me.Button4.Location = New System.Drawing.Point(886, 301)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 20)
        Me.Button4.TabIndex = 34
        Me.Button4.Text = "Alt+D"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'cmdLookupTerm
        '
        Me.cmdLookupTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupTerm.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.cmdLookupTerm.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdLookupTerm.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupTerm.ForeColor = System.Drawing.Color.Silver
        Me.cmdLookupTerm.Location = New System.Drawing.Point(886, 327)
        Me.cmdLookupTerm.Name = "cmdLookupTerm"
        Me.cmdLookupTerm.Size = New System.Drawing.Size(48, 20)
        Me.cmdLookupTerm.TabIndex = 33
        Me.cmdLookupTerm.Text = "Alt+S"
        Me.cmdLookupTerm.UseVisualStyleBackColor = False
        '
        'cmdServer
        '
        Me.cmdServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdServer.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdServer.Location = New System.Drawing.Point(787, 324)
        Me.cmdServer.Name = "cmdServer"
        Me.cmdServer.Size = New System.Drawing.Size(150, 26)
        Me.cmdServer.TabIndex = 32
        Me.cmdServer.Text = "Manage &Server"
        Me.cmdServer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdServer, "Server Details:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set the Database Server")
        Me.cmdServer.UseVisualStyleBackColor = True
        '
        'cmdDatabase
        '
        Me.cmdDatabase.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDatabase.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDatabase.Location = New System.Drawing.Point(787, 298)
        Me.cmdDatabase.Name = "cmdDatabase"
        Me.cmdDatabase.Size = New System.Drawing.Size(150, 26)
        Me.cmdDatabase.TabIndex = 31
        Me.cmdDatabase.Text = "Manage &DB"
        Me.cmdDatabase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdDatabase, "Manage Database:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Backup Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Restore Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repair" & _
                " and Compact Data")
        Me.cmdDatabase.UseVisualStyleBackColor = True
        '
        'cmdQuickSettings
        '
        Me.cmdQuickSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdQuickSettings.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQuickSettings.Location = New System.Drawing.Point(787, 272)
        Me.cmdQuickSettings.Name = "cmdQuickSettings"
        Me.cmdQuickSettings.Size = New System.Drawing.Size(150, 26)
        Me.cmdQuickSettings.TabIndex = 30
        Me.cmdQuickSettings.Text = "&Quick Settings"
        Me.cmdQuickSettings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdQuickSettings, resources.GetString("cmdQuickSettings.ToolTip"))
        Me.cmdQuickSettings.UseVisualStyleBackColor = True
        '
        'cmdUsers
        '
        Me.cmdUsers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUsers.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUsers.Location = New System.Drawing.Point(787, 246)
        Me.cmdUsers.Name = "cmdUsers"
        Me.cmdUsers.Size = New System.Drawing.Size(150, 26)
        Me.cmdUsers.TabIndex = 29
        Me.cmdUsers.Text = "App &Users"
        Me.cmdUsers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdUsers, "Manage Application Users:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Users Groups" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Users" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Monitor U" & _
                "sers")
        Me.cmdUsers.UseVisualStyleBackColor = True
        '
        'cmdMemos
        '
        Me.cmdMemos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdMemos.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemos.Location = New System.Drawing.Point(787, 220)
        Me.cmdMemos.Name = "cmdMemos"
        Me.cmdMemos.Size = New System.Drawing.Size(150, 26)
        Me.cmdMemos.TabIndex = 28
        Me.cmdMemos.Text = "Manage &Memos"
        Me.cmdMemos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdMemos, "Send Emails:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Memos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Smtp Settings")
        Me.cmdMemos.UseVisualStyleBackColor = True
        '
        'cmdOptions
        '
        Me.cmdOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOptions.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOptions.Location = New System.Drawing.Point(787, 194)
        Me.cmdOptions.Name = "cmdOptions"
        Me.cmdOptions.Size = New System.Drawing.Size(150, 26)
        Me.cmdOptions.TabIndex = 27
        Me.cmdOptions.Text = "General &Options"
        Me.cmdOptions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdOptions, "Create General Options:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "General Parameters" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aggregate Scheme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Grading Scheme" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Marks Exchange")
        Me.cmdOptions.UseVisualStyleBackColor = True
        '
        'cmdAdministration
        '
        Me.cmdAdministration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdministration.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdministration.Location = New System.Drawing.Point(787, 168)
        Me.cmdAdministration.Name = "cmdAdministration"
        Me.cmdAdministration.Size = New System.Drawing.Size(150, 26)
        Me.cmdAdministration.TabIndex = 26
        Me.cmdAdministration.Text = "&Administration"
        Me.cmdAdministration.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dashboard_Tooltip.SetToolTip(Me.cmdAdministration, "Manage:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Schools" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Classes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Terms")
        Me.cmdAdministration.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.Color.SlateGray
        Me.cmdOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.Location = New System.Drawing.Point(787, 458)
        Me.cmdOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(73, 68)
        Me.cmdOk.TabIndex = 2
        Me.cmdOk.Text = "&Close"
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.dashboard_Tooltip.SetToolTip(Me.cmdOk, "Close Dashboard")
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'panelDashboard
        '
        Me.panelDashboard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelDashboard.BackColor = System.Drawing.Color.SlateGray
        Me.panelDashboard.Controls.Add(Me.picEmployees)
        Me.panelDashboard.Controls.Add(Me.picRecordTransactions)
        Me.panelDashboard.Controls.Add(Me.picInf_)
        Me.panelDashboard.Controls.Add(Me.picPerf_)
        Me.panelDashboard.Controls.Add(Me.picRpt_)
        Me.panelDashboard.Controls.Add(Me.picAssess_)
        Me.panelDashboard.Controls.Add(Me.picEnrol_)
        Me.panelDashboard.Controls.Add(Me.picReg_)
        Me.panelDashboard.Controls.Add(Me.dashboard)
        Me.panelDashboard.Location = New System.Drawing.Point(211, 14)
        Me.panelDashboard.Name = "panelDashboard"
        Me.panelDashboard.Size = New System.Drawing.Size(571, 512)
        Me.panelDashboard.TabIndex = 25
        '
        'picEmployees
        '
        Me.picEmployees.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picEmployees.BackColor = System.Drawing.Color.White
        Me.picEmployees.Image = CType(resources.GetObject("picEmployees.Image"), System.Drawing.Image)
        Me.picEmployees.Location = New System.Drawing.Point(256, 123)
        Me.picEmployees.Name = "picEmployees"
        Me.picEmployees.Size = New System.Drawing.Size(53, 54)
        Me.picEmployees.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEmployees.TabIndex = 31
        Me.picEmployees.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picEmployees, "Manage Employees" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Define Salary Structure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Enter Employee Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Import Salary Structure")
        '
        'picRecordTransactions
        '
        Me.picRecordTransactions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picRecordTransactions.BackColor = System.Drawing.Color.White
        Me.picRecordTransactions.Image = CType(resources.GetObject("picRecordTransactions.Image"), System.Drawing.Image)
        Me.picRecordTransactions.Location = New System.Drawing.Point(256, 339)
        Me.picRecordTransactions.Name = "picRecordTransactions"
        Me.picRecordTransactions.Size = New System.Drawing.Size(52, 54)
        Me.picRecordTransactions.TabIndex = 30
        Me.picRecordTransactions.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picRecordTransactions, resources.GetString("picRecordTransactions.ToolTip"))
        '
        'picInf_
        '
        Me.picInf_.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picInf_.Image = CType(resources.GetObject("picInf_.Image"), System.Drawing.Image)
        Me.picInf_.Location = New System.Drawing.Point(399, 28)
        Me.picInf_.Name = "picInf_"
        Me.picInf_.Size = New System.Drawing.Size(91, 80)
        Me.picInf_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInf_.TabIndex = 29
        Me.picInf_.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picInf_, "School or Students' Information Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Query for School or Students' Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Export Query Results to Excel format")
        '
        'picPerf_
        '
        Me.picPerf_.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picPerf_.Image = CType(resources.GetObject("picPerf_.Image"), System.Drawing.Image)
        Me.picPerf_.Location = New System.Drawing.Point(436, 209)
        Me.picPerf_.Name = "picPerf_"
        Me.picPerf_.Size = New System.Drawing.Size(86, 80)
        Me.picPerf_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPerf_.TabIndex = 28
        Me.picPerf_.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picPerf_, "Students' Performances:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View Students' Attendances, Class Positions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Aggregage Performance " & _
                "in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Bar Charts and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Line Graphs")
        '
        'picRpt_
        '
        Me.picRpt_.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picRpt_.Image = CType(resources.GetObject("picRpt_.Image"), System.Drawing.Image)
        Me.picRpt_.Location = New System.Drawing.Point(399, 384)
        Me.picRpt_.Name = "picRpt_"
        Me.picRpt_.Size = New System.Drawing.Size(92, 80)
        Me.picRpt_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRpt_.TabIndex = 27
        Me.picRpt_.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picRpt_, "School and Student Reports:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Students' Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Parents' Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Student Enrollments" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Terminal Results" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5. Class Score Sheets" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6. Class Term Summary")
        '
        'picAssess_
        '
        Me.picAssess_.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picAssess_.Image = CType(resources.GetObject("picAssess_.Image"), System.Drawing.Image)
        Me.picAssess_.Location = New System.Drawing.Point(85, 384)
        Me.picAssess_.Name = "picAssess_"
        Me.picAssess_.Size = New System.Drawing.Size(94, 80)
        Me.picAssess_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAssess_.TabIndex = 26
        Me.picAssess_.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picAssess_, resources.GetString("picAssess_.ToolTip"))
        '
        'picEnrol_
        '
        Me.picEnrol_.Image = CType(resources.GetObject("picEnrol_.Image"), System.Drawing.Image)
        Me.picEnrol_.Location = New System.Drawing.Point(62, 209)
        Me.picEnrol_.Name = "picEnrol_"
        Me.picEnrol_.Size = New System.Drawing.Size(86, 80)
        Me.picEnrol_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnrol_.TabIndex = 25
        Me.picEnrol_.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picEnrol_, "Manage Student Enrollments:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Enroll Students into Class Terms" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Disenroll Students from Class Terms" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Enroll Students by Importing from Previous Class Terms")
        '
        'picReg_
        '
        Me.picReg_.Image = CType(resources.GetObject("picReg_.Image"), System.Drawing.Image)
        Me.picReg_.Location = New System.Drawing.Point(85, 23)
        Me.picReg_.Name = "picReg_"
        Me.picReg_.Size = New System.Drawing.Size(86, 85)
        Me.picReg_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picReg_.TabIndex = 24
        Me.picReg_.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.picReg_, resources.GetString("picReg_.ToolTip"))
        '
        'dashboard
        '
        Me.dashboard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dashboard.BackColor = System.Drawing.Color.White
        Me.dashboard.Image = CType(resources.GetObject("dashboard.Image"), System.Drawing.Image)
        Me.dashboard.Location = New System.Drawing.Point(6, 6)
        Me.dashboard.Name = "dashboard"
        Me.dashboard.Size = New System.Drawing.Size(559, 500)
        Me.dashboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dashboard.TabIndex = 23
        Me.dashboard.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.dashboard, "Dashboard:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Put cursor on each of the pictures to learn more.")
        '
        'pic_tutor
        '
        Me.pic_tutor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic_tutor.Image = CType(resources.GetObject("pic_tutor.Image"), System.Drawing.Image)
        Me.pic_tutor.Location = New System.Drawing.Point(787, 407)
        Me.pic_tutor.Name = "pic_tutor"
        Me.pic_tutor.Size = New System.Drawing.Size(149, 47)
        Me.pic_tutor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pic_tutor.TabIndex = 22
        Me.pic_tutor.TabStop = False
        Me.dashboard_Tooltip.SetToolTip(Me.pic_tutor, "PDF Tutorials")
        '
        'myFinal
        '
        Me.myFinal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.myFinal.BackColor = System.Drawing.Color.Silver
        Me.myFinal.Controls.Add(Me.Label1)
        Me.myFinal.Controls.Add(Me.picFenririo)
        Me.myFinal.Controls.Add(Me.lblSoftVersion)
        Me.myFinal.Controls.Add(Me.lblSoftName)
        Me.myFinal.Location = New System.Drawing.Point(14, 14)
        Me.myFinal.Name = "myFinal"
        Me.myFinal.Size = New System.Drawing.Size(191, 512)
        Me.myFinal.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(2, 284)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 224)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Contoso Software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P.O.Box 0000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sampletown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Exampleland" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contact a" & _
            "nd Whatsapp Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000 000 000 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Email" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "info@contoso.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Website" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://www.contoso.example   "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.dashboard_Tooltip.SetToolTip(Me.Label1, "Developer Details")
        '
        'picFenririo
        '
        Me.picFenririo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picFenririo.Image = CType(resources.GetObject("picFenririo.Image"), System.Drawing.Image)
        Me.picFenririo.Location = New System.Drawing.Point(25, 51)
        Me.picFenririo.Name = "picFenririo"
        Me.picFenririo.Size = New System.Drawing.Size(140, 113)
        Me.picFenririo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFenririo.TabIndex = 0
        Me.picFenririo.TabStop = False
        '
        'lblSoftVersion
        '
        Me.lblSoftVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSoftVersion.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftVersion.ForeColor = System.Drawing.Color.Azure
        Me.lblSoftVersion.Location = New System.Drawing.Point(5, 188)
        Me.lblSoftVersion.Name = "lblSoftVersion"
        Me.lblSoftVersion.Size = New System.Drawing.Size(182, 17)
        Me.lblSoftVersion.TabIndex = 11
        Me.lblSoftVersion.Text = "version 1.0"
        Me.lblSoftVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSoftName
        '
        Me.lblSoftName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSoftName.BackColor = System.Drawing.Color.Transparent
        Me.lblSoftName.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftName.ForeColor = System.Drawing.Color.Azure
        Me.lblSoftName.Location = New System.Drawing.Point(5, 5)
        Me.lblSoftName.Name = "lblSoftName"
        Me.lblSoftName.Size = New System.Drawing.Size(183, 24)
        Me.lblSoftName.TabIndex = 10
        Me.lblSoftName.Text = "VallaFen"
        Me.lblSoftName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimerDisplayClose
        '
        Me.TimerDisplayClose.Enabled = True
        Me.TimerDisplayClose.Interval = 500
        '
        'LovDataSet
        '
        Me.LovDataSet.DataSetName = "NewDataSet"
        '
        'LovCommand
        '
        Me.LovCommand.Connection = Me.LovConnection
        '
        'LovDataAdapter
        '
        Me.LovDataAdapter.DeleteCommand = Me.LovCommand
        Me.LovDataAdapter.InsertCommand = Me.LovCommand
        Me.LovDataAdapter.SelectCommand = Me.LovCommand
        Me.LovDataAdapter.UpdateCommand = Me.LovCommand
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
        'frmProfessionalLook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(970, 563)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProfessionalLook"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenririo Dashboard"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.picLogoCrest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelDashboard.ResumeLayout(False)
        CType(Me.picEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRecordTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInf_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPerf_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRpt_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAssess_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnrol_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picReg_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dashboard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_tutor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.myFinal.ResumeLayout(False)
        CType(Me.picFenririo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TimerDisplayClose As System.Windows.Forms.Timer
    Friend WithEvents myFinal As System.Windows.Forms.Panel
    Friend WithEvents picFenririo As System.Windows.Forms.PictureBox
    Friend WithEvents lblSoftVersion As System.Windows.Forms.Label
    Friend WithEvents lblSoftName As System.Windows.Forms.Label
    Friend WithEvents picLogoCrest As System.Windows.Forms.PictureBox
    Friend WithEvents LovDataSet As System.Data.DataSet
    Friend WithEvents LovCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents LovConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents LovDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pic_tutor As System.Windows.Forms.PictureBox
    Friend WithEvents dashboard As System.Windows.Forms.PictureBox
    Friend WithEvents panelDashboard As System.Windows.Forms.Panel
    Friend WithEvents picRpt_ As System.Windows.Forms.PictureBox
    Friend WithEvents picAssess_ As System.Windows.Forms.PictureBox
    Friend WithEvents picEnrol_ As System.Windows.Forms.PictureBox
    Friend WithEvents picReg_ As System.Windows.Forms.PictureBox
    Friend WithEvents picInf_ As System.Windows.Forms.PictureBox
    Friend WithEvents picPerf_ As System.Windows.Forms.PictureBox
    Friend WithEvents dashboard_Tooltip As System.Windows.Forms.ToolTip
    Friend WithEvents cmdServer As System.Windows.Forms.Button
    Friend WithEvents cmdDatabase As System.Windows.Forms.Button
    Friend WithEvents cmdQuickSettings As System.Windows.Forms.Button
    Friend WithEvents cmdUsers As System.Windows.Forms.Button
    Friend WithEvents cmdMemos As System.Windows.Forms.Button
    Friend WithEvents cmdOptions As System.Windows.Forms.Button
    Friend WithEvents cmdAdministration As System.Windows.Forms.Button
    Friend WithEvents cmdLookupTerm As System.Windows.Forms.Button
    Friend WithEvents command As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdAccounts As System.Windows.Forms.Button
    Friend WithEvents picRecordTransactions As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmdFeesSetup As System.Windows.Forms.Button
    Friend WithEvents picEmployees As System.Windows.Forms.PictureBox
End Class
