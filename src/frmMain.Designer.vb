Imports System.Data.OleDb
Imports System.Threading
Imports System.io
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts hidden, sits across the bottom of the window and is anchored to stretch with it.
    ''' </summary>
    Private WithEvents lblPurchaseSoftware As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts enabled with a 3,000 ms interval, so its first tick comes about three seconds after
    ''' the timer starts running.
    ''' </summary>
    Private WithEvents initial_display_timer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Starts enabled and ticks once a second.
    ''' </summary>
    Private WithEvents unlockTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Ticks every 15,552,000 ms, which is 4.32 hours. It is enabled from construction, so only a
    ''' session left open that long ever reaches a tick.
    ''' </summary>
    Private WithEvents RepairDatabase As System.Windows.Forms.Timer
    Private WithEvents stripStatusServer As System.Windows.Forms.StatusStrip
    Private WithEvents lblServerClient As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel

#Region " Windows Form Designer generated code "
    Private WithEvents _Connection As System.Data.OleDb.OleDbConnection
    Private WithEvents _Command As System.Data.OleDb.OleDbCommand
    Private WithEvents _DataAdapter As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Enabled from construction with an interval of 500,000 ms, so it ticks about every 8 minutes
    ''' 20 seconds, not every half second.
    ''' </summary>
    Private WithEvents timerServerDateTime As System.Windows.Forms.Timer
    Private WithEvents DbDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Private WithEvents DbCommand As System.Data.OleDb.OleDbCommand
    Private WithEvents DbConnection As System.Data.OleDb.OleDbConnection
    Private WithEvents fenririo_tooltip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Only 8 px wide with no text, at the right edge of the client area.
    ''' </summary>
    Private WithEvents cmdShowAll As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.panel_down = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdLogoff = New System.Windows.Forms.Button()
        Me.frmOptions = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdAdministration = New System.Windows.Forms.Button()
        Me.cmdTutorials = New System.Windows.Forms.Button()
        Me.cmdShowAll = New System.Windows.Forms.Button()
        Me.lblUserLoggedIn = New System.Windows.Forms.Label()
        Me.panel_side = New System.Windows.Forms.Panel()
        Me.cmdEmployee = New System.Windows.Forms.Button()
        Me.cmdAccounts = New System.Windows.Forms.Button()
        Me.picSchoolCrest = New System.Windows.Forms.PictureBox()
        Me.cmdInfoCentre = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdStudents = New System.Windows.Forms.Button()
        Me.cmdReport = New System.Windows.Forms.Button()
        Me.cmdEnrollStudent = New System.Windows.Forms.Button()
        Me.cmdEnterMarks = New System.Windows.Forms.Button()
        Me.lblTimeRun = New System.Windows.Forms.Label()
        Me.panel_Title = New System.Windows.Forms.Panel()
        Me.lblSchoolLine = New System.Windows.Forms.Label()
        Me.chkLoggingStatus = New System.Windows.Forms.CheckBox()
        Me.lblSchoolName = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MySchoolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnrollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssessmentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdministrationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayRollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToggleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SideBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchoolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToggleAllBarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProfessionalViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.SchoolInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminalReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentPerformanceHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StaffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockUserSessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.UserGroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserMonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentGuardiansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SMTPServerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SchoolWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ManageAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalaryItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageTermFeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ServerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedServerDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickBasicSettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepairDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TutorialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.LicenseInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuySoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LovConnection = New System.Data.OleDb.OleDbConnection()
        Me.LovDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.LovCommand = New System.Data.OleDb.OleDbCommand()
        Me.LovDataSet = New System.Data.DataSet()
        Me.sfDataSet = New System.Data.DataSet()
        Me.sfConnection = New System.Data.OleDb.OleDbConnection()
        Me.sfCommand = New System.Data.OleDb.OleDbCommand()
        Me.sfDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.cfDataSet = New System.Data.DataSet()
        Me.cfConnection = New System.Data.OleDb.OleDbConnection()
        Me.cfCommand = New System.Data.OleDb.OleDbCommand()
        Me.cfDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.v11DataSet = New System.Data.DataSet()
        Me.v11Connection = New System.Data.OleDb.OleDbConnection()
        Me.v11Command = New System.Data.OleDb.OleDbCommand()
        Me.v11DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.lblPurchaseSoftware = New System.Windows.Forms.Label()
        Me.initial_display_timer = New System.Windows.Forms.Timer(Me.components)
        Me.unlockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RepairDatabase = New System.Windows.Forms.Timer(Me.components)
        Me.stripStatusServer = New System.Windows.Forms.StatusStrip()
        Me.lblServerClient = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblRenewalStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me._Connection = New System.Data.OleDb.OleDbConnection()
        Me._Command = New System.Data.OleDb.OleDbCommand()
        Me._DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.timerServerDateTime = New System.Windows.Forms.Timer(Me.components)
        Me.DbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.DbCommand = New System.Data.OleDb.OleDbCommand()
        Me.DbConnection = New System.Data.OleDb.OleDbConnection()
        Me.fenririo_tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.panel_down.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.panel_side.SuspendLayout()
        CType(Me.picSchoolCrest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_Title.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cfDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stripStatusServer.SuspendLayout()
        Me.SuspendLayout()
        '
        'panel_down
        '
        Me.panel_down.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel_down.Controls.Add(Me.GroupBox2)
        Me.panel_down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panel_down.Location = New System.Drawing.Point(0, 469)
        Me.panel_down.Name = "panel_down"
        Me.panel_down.Size = New System.Drawing.Size(937, 48)
        Me.panel_down.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.SlateGray
        Me.GroupBox2.Controls.Add(Me.cmdLogoff)
        Me.GroupBox2.Controls.Add(Me.frmOptions)
        Me.GroupBox2.Controls.Add(Me.cmdExit)
        Me.GroupBox2.Controls.Add(Me.cmdAdministration)
        Me.GroupBox2.Controls.Add(Me.cmdTutorials)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(0, -2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(936, 47)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        '
        'cmdLogoff
        '
        Me.cmdLogoff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLogoff.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLogoff.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdLogoff.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdLogoff.ForeColor = System.Drawing.Color.Maroon
        Me.cmdLogoff.Image = CType(resources.GetObject("cmdLogoff.Image"), System.Drawing.Image)
        Me.cmdLogoff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdLogoff.Location = New System.Drawing.Point(639, 9)
        Me.cmdLogoff.Name = "cmdLogoff"
        Me.cmdLogoff.Size = New System.Drawing.Size(160, 34)
        Me.cmdLogoff.TabIndex = 5
        Me.cmdLogoff.Text = "&Log off"
        Me.cmdLogoff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdLogoff, "Lof off")
        Me.cmdLogoff.UseVisualStyleBackColor = False
        '
        'frmOptions
        '
        Me.frmOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.frmOptions.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frmOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.frmOptions.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.frmOptions.ForeColor = System.Drawing.Color.Maroon
        Me.frmOptions.Image = CType(resources.GetObject("frmOptions.Image"), System.Drawing.Image)
        Me.frmOptions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.frmOptions.Location = New System.Drawing.Point(246, 9)
        Me.frmOptions.Name = "frmOptions"
        Me.frmOptions.Size = New System.Drawing.Size(133, 34)
        Me.frmOptions.TabIndex = 1
        Me.frmOptions.Text = "&Option"
        Me.frmOptions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.frmOptions, "Manage various general options")
        Me.frmOptions.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdExit.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdExit.ForeColor = System.Drawing.Color.Maroon
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.Location = New System.Drawing.Point(800, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(133, 34)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdExit, "Exit Application")
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdAdministration
        '
        Me.cmdAdministration.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdministration.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAdministration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdministration.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdAdministration.ForeColor = System.Drawing.Color.Maroon
        Me.cmdAdministration.Image = CType(resources.GetObject("cmdAdministration.Image"), System.Drawing.Image)
        Me.cmdAdministration.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAdministration.Location = New System.Drawing.Point(111, 9)
        Me.cmdAdministration.Name = "cmdAdministration"
        Me.cmdAdministration.Size = New System.Drawing.Size(133, 34)
        Me.cmdAdministration.TabIndex = 0
        Me.cmdAdministration.Text = "Ad&ministration"
        Me.cmdAdministration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdAdministration, "Manage School, Class and Terms")
        Me.cmdAdministration.UseVisualStyleBackColor = False
        '
        'cmdTutorials
        '
        Me.cmdTutorials.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTutorials.AutoSize = True
        Me.cmdTutorials.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTutorials.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTutorials.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTutorials.ForeColor = System.Drawing.Color.Maroon
        Me.cmdTutorials.Image = CType(resources.GetObject("cmdTutorials.Image"), System.Drawing.Image)
        Me.cmdTutorials.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTutorials.Location = New System.Drawing.Point(5, 9)
        Me.cmdTutorials.Name = "cmdTutorials"
        Me.cmdTutorials.Size = New System.Drawing.Size(102, 34)
        Me.cmdTutorials.TabIndex = 4
        Me.cmdTutorials.Text = "&Tutor"
        Me.cmdTutorials.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdTutorials, "PDF Tutorials")
        Me.cmdTutorials.UseVisualStyleBackColor = False
        '
        'cmdShowAll
        '
        Me.cmdShowAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdShowAll.BackColor = System.Drawing.Color.Transparent
        Me.cmdShowAll.Font = New System.Drawing.Font("Maiandra GD", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShowAll.ForeColor = System.Drawing.Color.Maroon
        Me.cmdShowAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdShowAll.Location = New System.Drawing.Point(929, 397)
        Me.cmdShowAll.Name = "cmdShowAll"
        Me.cmdShowAll.Size = New System.Drawing.Size(8, 42)
        Me.cmdShowAll.TabIndex = 18
        Me.cmdShowAll.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdShowAll, "Fenririo Space")
        Me.cmdShowAll.UseVisualStyleBackColor = False
        '
        'lblUserLoggedIn
        '
        Me.lblUserLoggedIn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUserLoggedIn.BackColor = System.Drawing.Color.Transparent
        Me.lblUserLoggedIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUserLoggedIn.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserLoggedIn.ForeColor = System.Drawing.Color.Honeydew
        Me.lblUserLoggedIn.Location = New System.Drawing.Point(337, 5)
        Me.lblUserLoggedIn.Name = "lblUserLoggedIn"
        Me.lblUserLoggedIn.Size = New System.Drawing.Size(215, 18)
        Me.lblUserLoggedIn.TabIndex = 23
        Me.lblUserLoggedIn.Text = "Logged in?"
        Me.lblUserLoggedIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'panel_side
        '
        Me.panel_side.BackColor = System.Drawing.Color.SlateGray
        Me.panel_side.Controls.Add(Me.cmdEmployee)
        Me.panel_side.Controls.Add(Me.cmdAccounts)
        Me.panel_side.Controls.Add(Me.picSchoolCrest)
        Me.panel_side.Controls.Add(Me.cmdInfoCentre)
        Me.panel_side.Controls.Add(Me.Panel4)
        Me.panel_side.Controls.Add(Me.cmdStudents)
        Me.panel_side.Controls.Add(Me.cmdReport)
        Me.panel_side.Controls.Add(Me.cmdEnrollStudent)
        Me.panel_side.Controls.Add(Me.cmdEnterMarks)
        Me.panel_side.Dock = System.Windows.Forms.DockStyle.Left
        Me.panel_side.Location = New System.Drawing.Point(0, 0)
        Me.panel_side.Name = "panel_side"
        Me.panel_side.Size = New System.Drawing.Size(112, 469)
        Me.panel_side.TabIndex = 14
        '
        'cmdEmployee
        '
        Me.cmdEmployee.AutoSize = True
        Me.cmdEmployee.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdEmployee.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdEmployee.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmployee.ForeColor = System.Drawing.Color.Maroon
        Me.cmdEmployee.Image = CType(resources.GetObject("cmdEmployee.Image"), System.Drawing.Image)
        Me.cmdEmployee.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEmployee.Location = New System.Drawing.Point(2, 284)
        Me.cmdEmployee.Name = "cmdEmployee"
        Me.cmdEmployee.Size = New System.Drawing.Size(108, 39)
        Me.cmdEmployee.TabIndex = 28
        Me.cmdEmployee.Text = "Emplo&yees"
        Me.cmdEmployee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdEmployee, "Manage Employees" & vbCrLf & "1. Define Salary Structure" & vbCrLf & "2. Enter Employee Information" & vbCrLf & "3. Import Salary Structure")
        Me.cmdEmployee.UseVisualStyleBackColor = False
        '
        'cmdAccounts
        '
        Me.cmdAccounts.AutoSize = True
        Me.cmdAccounts.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAccounts.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAccounts.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccounts.ForeColor = System.Drawing.Color.Maroon
        Me.cmdAccounts.Image = CType(resources.GetObject("cmdAccounts.Image"), System.Drawing.Image)
        Me.cmdAccounts.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAccounts.Location = New System.Drawing.Point(2, 243)
        Me.cmdAccounts.Name = "cmdAccounts"
        Me.cmdAccounts.Size = New System.Drawing.Size(108, 39)
        Me.cmdAccounts.TabIndex = 27
        Me.cmdAccounts.Text = "&Financials"
        Me.cmdAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdAccounts, "School Accounts")
        Me.cmdAccounts.UseVisualStyleBackColor = False
        '
        'picSchoolCrest
        '
        Me.picSchoolCrest.BackColor = System.Drawing.Color.SlateGray
        Me.picSchoolCrest.Image = CType(resources.GetObject("picSchoolCrest.Image"), System.Drawing.Image)
        Me.picSchoolCrest.InitialImage = CType(resources.GetObject("picSchoolCrest.InitialImage"), System.Drawing.Image)
        Me.picSchoolCrest.Location = New System.Drawing.Point(6, 6)
        Me.picSchoolCrest.Name = "picSchoolCrest"
        Me.picSchoolCrest.Size = New System.Drawing.Size(102, 108)
        Me.picSchoolCrest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSchoolCrest.TabIndex = 21
        Me.picSchoolCrest.TabStop = False
        '
        'cmdInfoCentre
        '
        Me.cmdInfoCentre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdInfoCentre.AutoSize = True
        Me.cmdInfoCentre.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdInfoCentre.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdInfoCentre.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInfoCentre.ForeColor = System.Drawing.Color.Maroon
        Me.cmdInfoCentre.Image = CType(resources.GetObject("cmdInfoCentre.Image"), System.Drawing.Image)
        Me.cmdInfoCentre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdInfoCentre.Location = New System.Drawing.Point(2, 387)
        Me.cmdInfoCentre.Name = "cmdInfoCentre"
        Me.cmdInfoCentre.Size = New System.Drawing.Size(108, 42)
        Me.cmdInfoCentre.TabIndex = 6
        Me.cmdInfoCentre.Text = "&Data " & vbCrLf & "Centre"
        Me.cmdInfoCentre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdInfoCentre, "Information Centre")
        Me.cmdInfoCentre.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Location = New System.Drawing.Point(2, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(108, 113)
        Me.Panel4.TabIndex = 23
        '
        'cmdStudents
        '
        Me.cmdStudents.AutoSize = True
        Me.cmdStudents.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdStudents.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdStudents.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStudents.ForeColor = System.Drawing.Color.Maroon
        Me.cmdStudents.Image = CType(resources.GetObject("cmdStudents.Image"), System.Drawing.Image)
        Me.cmdStudents.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStudents.Location = New System.Drawing.Point(2, 120)
        Me.cmdStudents.Name = "cmdStudents"
        Me.cmdStudents.Size = New System.Drawing.Size(108, 39)
        Me.cmdStudents.TabIndex = 0
        Me.cmdStudents.Text = "&Registration"
        Me.cmdStudents.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdStudents, "Student Registration")
        Me.cmdStudents.UseVisualStyleBackColor = False
        '
        'cmdReport
        '
        Me.cmdReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdReport.AutoSize = True
        Me.cmdReport.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReport.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReport.ForeColor = System.Drawing.Color.Maroon
        Me.cmdReport.Image = CType(resources.GetObject("cmdReport.Image"), System.Drawing.Image)
        Me.cmdReport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReport.Location = New System.Drawing.Point(2, 431)
        Me.cmdReport.Name = "cmdReport"
        Me.cmdReport.Size = New System.Drawing.Size(108, 39)
        Me.cmdReport.TabIndex = 3
        Me.cmdReport.Text = "&Reports"
        Me.cmdReport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdReport, "Reports")
        Me.cmdReport.UseVisualStyleBackColor = False
        '
        'cmdEnrollStudent
        '
        Me.cmdEnrollStudent.AutoSize = True
        Me.cmdEnrollStudent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdEnrollStudent.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdEnrollStudent.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnrollStudent.ForeColor = System.Drawing.Color.Maroon
        Me.cmdEnrollStudent.Image = CType(resources.GetObject("cmdEnrollStudent.Image"), System.Drawing.Image)
        Me.cmdEnrollStudent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEnrollStudent.Location = New System.Drawing.Point(2, 161)
        Me.cmdEnrollStudent.Name = "cmdEnrollStudent"
        Me.cmdEnrollStudent.Size = New System.Drawing.Size(108, 39)
        Me.cmdEnrollStudent.TabIndex = 1
        Me.cmdEnrollStudent.Text = "&Enrollment"
        Me.cmdEnrollStudent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdEnrollStudent, "Student Enrollment")
        Me.cmdEnrollStudent.UseVisualStyleBackColor = False
        '
        'cmdEnterMarks
        '
        Me.cmdEnterMarks.AutoSize = True
        Me.cmdEnterMarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdEnterMarks.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdEnterMarks.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnterMarks.ForeColor = System.Drawing.Color.Maroon
        Me.cmdEnterMarks.Image = CType(resources.GetObject("cmdEnterMarks.Image"), System.Drawing.Image)
        Me.cmdEnterMarks.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEnterMarks.Location = New System.Drawing.Point(2, 202)
        Me.cmdEnterMarks.Name = "cmdEnterMarks"
        Me.cmdEnterMarks.Size = New System.Drawing.Size(108, 39)
        Me.cmdEnterMarks.TabIndex = 2
        Me.cmdEnterMarks.Text = "&Assessment"
        Me.cmdEnterMarks.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fenririo_tooltip.SetToolTip(Me.cmdEnterMarks, "Student Assessment")
        Me.cmdEnterMarks.UseVisualStyleBackColor = False
        '
        'lblTimeRun
        '
        Me.lblTimeRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeRun.Font = New System.Drawing.Font("OCR-A BT", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeRun.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblTimeRun.Location = New System.Drawing.Point(546, 25)
        Me.lblTimeRun.Name = "lblTimeRun"
        Me.lblTimeRun.Size = New System.Drawing.Size(283, 25)
        Me.lblTimeRun.TabIndex = 26
        Me.lblTimeRun.Text = "Show Time"
        Me.lblTimeRun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'panel_Title
        '
        Me.panel_Title.BackColor = System.Drawing.Color.SlateGray
        Me.panel_Title.Controls.Add(Me.lblSchoolLine)
        Me.panel_Title.Controls.Add(Me.lblTimeRun)
        Me.panel_Title.Controls.Add(Me.chkLoggingStatus)
        Me.panel_Title.Controls.Add(Me.lblUserLoggedIn)
        Me.panel_Title.Controls.Add(Me.lblSchoolName)
        Me.panel_Title.Controls.Add(Me.MenuStrip1)
        Me.panel_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel_Title.Location = New System.Drawing.Point(112, 0)
        Me.panel_Title.Name = "panel_Title"
        Me.panel_Title.Size = New System.Drawing.Size(825, 55)
        Me.panel_Title.TabIndex = 16
        '
        'lblSchoolLine
        '
        Me.lblSchoolLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSchoolLine.BackColor = System.Drawing.Color.Transparent
        Me.lblSchoolLine.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchoolLine.ForeColor = System.Drawing.Color.Honeydew
        Me.lblSchoolLine.Location = New System.Drawing.Point(557, 4)
        Me.lblSchoolLine.Name = "lblSchoolLine"
        Me.lblSchoolLine.Size = New System.Drawing.Size(138, 20)
        Me.lblSchoolLine.TabIndex = 22
        Me.lblSchoolLine.Text = "Maple Grove Academy"
        Me.lblSchoolLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkLoggingStatus
        '
        Me.chkLoggingStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLoggingStatus.AutoSize = True
        Me.chkLoggingStatus.BackColor = System.Drawing.Color.Transparent
        Me.chkLoggingStatus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkLoggingStatus.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLoggingStatus.ForeColor = System.Drawing.Color.Honeydew
        Me.chkLoggingStatus.Location = New System.Drawing.Point(707, 3)
        Me.chkLoggingStatus.Name = "chkLoggingStatus"
        Me.chkLoggingStatus.Size = New System.Drawing.Size(115, 22)
        Me.chkLoggingStatus.TabIndex = 24
        Me.chkLoggingStatus.Text = "Fenririo Security"
        Me.fenririo_tooltip.SetToolTip(Me.chkLoggingStatus, "Transactions are being monitored or not. This can be put to off to increase speed of operations.")
        Me.chkLoggingStatus.UseVisualStyleBackColor = False
        '
        'lblSchoolName
        '
        Me.lblSchoolName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSchoolName.AutoSize = True
        Me.lblSchoolName.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchoolName.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.lblSchoolName.Location = New System.Drawing.Point(-2, 27)
        Me.lblSchoolName.Name = "lblSchoolName"
        Me.lblSchoolName.Size = New System.Drawing.Size(198, 27)
        Me.lblSchoolName.TabIndex = 21
        Me.lblSchoolName.Text = "Montessori Schooly"
        Me.fenririo_tooltip.SetToolTip(Me.lblSchoolName, "Click here to choose your school")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SlateGray
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MySchoolToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ReportToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.WindowsToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(825, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MySchoolToolStripMenuItem
        '
        Me.MySchoolToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StudentToolStripMenuItem, Me.ToolStripMenuItem3, Me.LogOffToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MySchoolToolStripMenuItem.Name = "MySchoolToolStripMenuItem"
        Me.MySchoolToolStripMenuItem.Size = New System.Drawing.Size(43, 22)
        Me.MySchoolToolStripMenuItem.Text = "&File"
        '
        'StudentToolStripMenuItem
        '
        Me.StudentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterToolStripMenuItem, Me.EnrollToolStripMenuItem, Me.AssessmentToolStripMenuItem1, Me.ToolStripMenuItem10, Me.AdministrationToolStripMenuItem1, Me.PayRollToolStripMenuItem, Me.AccountsToolStripMenuItem})
        Me.StudentToolStripMenuItem.Name = "StudentToolStripMenuItem"
        Me.StudentToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.StudentToolStripMenuItem.Text = "&New"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.RegisterToolStripMenuItem.Text = "&Register Students"
        '
        'EnrollToolStripMenuItem
        '
        Me.EnrollToolStripMenuItem.Name = "EnrollToolStripMenuItem"
        Me.EnrollToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.EnrollToolStripMenuItem.Text = "Student &Enrollment"
        '
        'AssessmentToolStripMenuItem1
        '
        Me.AssessmentToolStripMenuItem1.Name = "AssessmentToolStripMenuItem1"
        Me.AssessmentToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.AssessmentToolStripMenuItem1.Text = "Student &Assessment"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(210, 6)
        '
        'AdministrationToolStripMenuItem1
        '
        Me.AdministrationToolStripMenuItem1.Name = "AdministrationToolStripMenuItem1"
        Me.AdministrationToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.AdministrationToolStripMenuItem1.Text = "&Administration"
        '
        'PayRollToolStripMenuItem
        '
        Me.PayRollToolStripMenuItem.Name = "PayRollToolStripMenuItem"
        Me.PayRollToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.PayRollToolStripMenuItem.Text = "&PayRoll"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AccountsToolStripMenuItem.Text = "&Financial Transactions"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(119, 6)
        '
        'LogOffToolStripMenuItem
        '
        Me.LogOffToolStripMenuItem.Name = "LogOffToolStripMenuItem"
        Me.LogOffToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.LogOffToolStripMenuItem.Text = "&Log off"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToggleToolStripMenuItem, Me.ToggleAllBarsToolStripMenuItem, Me.ToolStripMenuItem4, Me.ProfessionalViewToolStripMenuItem, Me.ToolStripMenuItem12, Me.SchoolInformationToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(49, 22)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'ToggleToolStripMenuItem
        '
        Me.ToggleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SideBarToolStripMenuItem, Me.DownBarToolStripMenuItem, Me.SchoolToolStripMenuItem})
        Me.ToggleToolStripMenuItem.Name = "ToggleToolStripMenuItem"
        Me.ToggleToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ToggleToolStripMenuItem.Text = "&Toggle Bar"
        '
        'SideBarToolStripMenuItem
        '
        Me.SideBarToolStripMenuItem.Name = "SideBarToolStripMenuItem"
        Me.SideBarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.SideBarToolStripMenuItem.Text = "&Side"
        '
        'DownBarToolStripMenuItem
        '
        Me.DownBarToolStripMenuItem.Name = "DownBarToolStripMenuItem"
        Me.DownBarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.DownBarToolStripMenuItem.Text = "&Down"
        '
        'SchoolToolStripMenuItem
        '
        Me.SchoolToolStripMenuItem.Name = "SchoolToolStripMenuItem"
        Me.SchoolToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.SchoolToolStripMenuItem.Text = "&School"
        '
        'ToggleAllBarsToolStripMenuItem
        '
        Me.ToggleAllBarsToolStripMenuItem.Name = "ToggleAllBarsToolStripMenuItem"
        Me.ToggleAllBarsToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ToggleAllBarsToolStripMenuItem.Text = "Toggle All &Bars"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(191, 6)
        '
        'ProfessionalViewToolStripMenuItem
        '
        Me.ProfessionalViewToolStripMenuItem.Checked = True
        Me.ProfessionalViewToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ProfessionalViewToolStripMenuItem.Name = "ProfessionalViewToolStripMenuItem"
        Me.ProfessionalViewToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ProfessionalViewToolStripMenuItem.Text = "&Professional View"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(191, 6)
        '
        'SchoolInformationToolStripMenuItem
        '
        Me.SchoolInformationToolStripMenuItem.Name = "SchoolInformationToolStripMenuItem"
        Me.SchoolInformationToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SchoolInformationToolStripMenuItem.Text = "&School Information"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminalReportToolStripMenuItem, Me.StudentPerformanceHistoryToolStripMenuItem})
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(60, 22)
        Me.ReportToolStripMenuItem.Text = "&Report"
        '
        'TerminalReportToolStripMenuItem
        '
        Me.TerminalReportToolStripMenuItem.Name = "TerminalReportToolStripMenuItem"
        Me.TerminalReportToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.TerminalReportToolStripMenuItem.Text = "&School Report"
        '
        'StudentPerformanceHistoryToolStripMenuItem
        '
        Me.StudentPerformanceHistoryToolStripMenuItem.Name = "StudentPerformanceHistoryToolStripMenuItem"
        Me.StudentPerformanceHistoryToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.StudentPerformanceHistoryToolStripMenuItem.Text = "Student Performance &History"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationToolStripMenuItem, Me.ShortMessageToolStripMenuItem, Me.ToolStripMenuItem6, Me.SchoolWToolStripMenuItem, Me.ToolStripMenuItem2, Me.OptionsToolStripMenuItem, Me.RepairDatabaseToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(53, 22)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'ApplicationToolStripMenuItem
        '
        Me.ApplicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsersToolStripMenuItem, Me.StaffToolStripMenuItem, Me.LockUserSessionToolStripMenuItem, Me.ToolStripMenuItem5, Me.UserGroupsToolStripMenuItem, Me.UserMonitorToolStripMenuItem})
        Me.ApplicationToolStripMenuItem.Name = "ApplicationToolStripMenuItem"
        Me.ApplicationToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ApplicationToolStripMenuItem.Text = "&Employees"
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.UsersToolStripMenuItem.Text = "&Users"
        '
        'StaffToolStripMenuItem
        '
        Me.StaffToolStripMenuItem.Name = "StaffToolStripMenuItem"
        Me.StaffToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.StaffToolStripMenuItem.Text = "&Staff"
        '
        'LockUserSessionToolStripMenuItem
        '
        Me.LockUserSessionToolStripMenuItem.Name = "LockUserSessionToolStripMenuItem"
        Me.LockUserSessionToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.LockUserSessionToolStripMenuItem.Text = "&Lock User Session"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(184, 6)
        '
        'UserGroupsToolStripMenuItem
        '
        Me.UserGroupsToolStripMenuItem.Name = "UserGroupsToolStripMenuItem"
        Me.UserGroupsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.UserGroupsToolStripMenuItem.Text = "User &Groups"
        '
        'UserMonitorToolStripMenuItem
        '
        Me.UserMonitorToolStripMenuItem.Name = "UserMonitorToolStripMenuItem"
        Me.UserMonitorToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.UserMonitorToolStripMenuItem.Text = "User Monitor"
        '
        'ShortMessageToolStripMenuItem
        '
        Me.ShortMessageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StudentGuardiansToolStripMenuItem, Me.ToolStripMenuItem8, Me.SMTPServerToolStripMenuItem})
        Me.ShortMessageToolStripMenuItem.Name = "ShortMessageToolStripMenuItem"
        Me.ShortMessageToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ShortMessageToolStripMenuItem.Text = "Email &Message"
        '
        'StudentGuardiansToolStripMenuItem
        '
        Me.StudentGuardiansToolStripMenuItem.Name = "StudentGuardiansToolStripMenuItem"
        Me.StudentGuardiansToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.StudentGuardiansToolStripMenuItem.Text = "Send Memos"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(148, 6)
        '
        'SMTPServerToolStripMenuItem
        '
        Me.SMTPServerToolStripMenuItem.Name = "SMTPServerToolStripMenuItem"
        Me.SMTPServerToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SMTPServerToolStripMenuItem.Text = "Setup SMTP"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(252, 6)
        '
        'SchoolWToolStripMenuItem
        '
        Me.SchoolWToolStripMenuItem.Name = "SchoolWToolStripMenuItem"
        Me.SchoolWToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.SchoolWToolStripMenuItem.Text = "School Setup &Wizard"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(252, 6)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem1, Me.ToolStripMenuItem11, Me.ManageAccountsToolStripMenuItem, Me.SalaryItemsToolStripMenuItem, Me.ManageTermFeesToolStripMenuItem, Me.ToolStripMenuItem13, Me.ServerToolStripMenuItem1, Me.QuickBasicSettingsToolStripMenuItem1})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.OptionsToolStripMenuItem.Text = "&Preferences"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.OptionsToolStripMenuItem1.Text = "&Options"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(199, 6)
        '
        'ManageAccountsToolStripMenuItem
        '
        Me.ManageAccountsToolStripMenuItem.Name = "ManageAccountsToolStripMenuItem"
        Me.ManageAccountsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ManageAccountsToolStripMenuItem.Text = "&Accounts"
        '
        'SalaryItemsToolStripMenuItem
        '
        Me.SalaryItemsToolStripMenuItem.Name = "SalaryItemsToolStripMenuItem"
        Me.SalaryItemsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SalaryItemsToolStripMenuItem.Text = "&Salary Items"
        '
        'ManageTermFeesToolStripMenuItem
        '
        Me.ManageTermFeesToolStripMenuItem.Name = "ManageTermFeesToolStripMenuItem"
        Me.ManageTermFeesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ManageTermFeesToolStripMenuItem.Text = "&Term Fees"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(199, 6)
        '
        'ServerToolStripMenuItem1
        '
        Me.ServerToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageDatabaseToolStripMenuItem, Me.AdvancedServerDetailsToolStripMenuItem})
        Me.ServerToolStripMenuItem1.Name = "ServerToolStripMenuItem1"
        Me.ServerToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.ServerToolStripMenuItem1.Text = "&Manage Server"
        '
        'ManageDatabaseToolStripMenuItem
        '
        Me.ManageDatabaseToolStripMenuItem.Name = "ManageDatabaseToolStripMenuItem"
        Me.ManageDatabaseToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ManageDatabaseToolStripMenuItem.Text = "&Database"
        '
        'AdvancedServerDetailsToolStripMenuItem
        '
        Me.AdvancedServerDetailsToolStripMenuItem.Name = "AdvancedServerDetailsToolStripMenuItem"
        Me.AdvancedServerDetailsToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AdvancedServerDetailsToolStripMenuItem.Text = "&Advanced Server Details"
        '
        'QuickBasicSettingsToolStripMenuItem1
        '
        Me.QuickBasicSettingsToolStripMenuItem1.Name = "QuickBasicSettingsToolStripMenuItem1"
        Me.QuickBasicSettingsToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.QuickBasicSettingsToolStripMenuItem1.Text = "&Quick Basic Settings"
        '
        'RepairDatabaseToolStripMenuItem
        '
        Me.RepairDatabaseToolStripMenuItem.Name = "RepairDatabaseToolStripMenuItem"
        Me.RepairDatabaseToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.RepairDatabaseToolStripMenuItem.Text = "&Repair and Compact Database"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllWindowsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
        Me.WindowsToolStripMenuItem.Text = "&Windows"
        '
        'CloseAllWindowsToolStripMenuItem
        '
        Me.CloseAllWindowsToolStripMenuItem.Name = "CloseAllWindowsToolStripMenuItem"
        Me.CloseAllWindowsToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.CloseAllWindowsToolStripMenuItem.Text = "&Close All School Forms"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(211, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialsToolStripMenuItem, Me.ToolStripMenuItem7, Me.LicenseInfoToolStripMenuItem, Me.RenewToolStripMenuItem, Me.BuySoftwareToolStripMenuItem, Me.ToolStripMenuItem9, Me.AboutToolStripMenuItem1})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 22)
        Me.AboutToolStripMenuItem.Text = "&Help"
        '
        'TutorialsToolStripMenuItem
        '
        Me.TutorialsToolStripMenuItem.Name = "TutorialsToolStripMenuItem"
        Me.TutorialsToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TutorialsToolStripMenuItem.Text = "&Tutorials (PDF)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(166, 6)
        '
        'LicenseInfoToolStripMenuItem
        '
        Me.LicenseInfoToolStripMenuItem.Name = "LicenseInfoToolStripMenuItem"
        Me.LicenseInfoToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.LicenseInfoToolStripMenuItem.Text = "&License Info."
        '
        'RenewToolStripMenuItem
        '
        Me.RenewToolStripMenuItem.Name = "RenewToolStripMenuItem"
        Me.RenewToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.RenewToolStripMenuItem.Text = "&Renew..."
        Me.RenewToolStripMenuItem.Visible = False
        '
        'BuySoftwareToolStripMenuItem
        '
        Me.BuySoftwareToolStripMenuItem.Name = "BuySoftwareToolStripMenuItem"
        Me.BuySoftwareToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.BuySoftwareToolStripMenuItem.Text = "&Buy Software"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(166, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.AboutToolStripMenuItem1.Text = "&About"
        '
        'LovDataAdapter
        '
        Me.LovDataAdapter.DeleteCommand = Me.LovCommand
        Me.LovDataAdapter.InsertCommand = Me.LovCommand
        Me.LovDataAdapter.SelectCommand = Me.LovCommand
        Me.LovDataAdapter.UpdateCommand = Me.LovCommand
        '
        'LovCommand
        '
        Me.LovCommand.Connection = Me.LovConnection
        '
        'LovDataSet
        '
        Me.LovDataSet.DataSetName = "NewDataSet"
        '
        'sfDataSet
        '
        Me.sfDataSet.DataSetName = "NewDataSet"
        '
        'sfCommand
        '
        Me.sfCommand.Connection = Me.sfConnection
        '
        'sfDataAdapter
        '
        Me.sfDataAdapter.DeleteCommand = Me.sfCommand
        Me.sfDataAdapter.InsertCommand = Me.sfCommand
        Me.sfDataAdapter.SelectCommand = Me.sfCommand
        Me.sfDataAdapter.UpdateCommand = Me.sfCommand
        '
        'cfDataSet
        '
        Me.cfDataSet.DataSetName = "NewDataSet"
        '
        'cfCommand
        '
        Me.cfCommand.Connection = Me.cfConnection
        '
        'cfDataAdapter
        '
        Me.cfDataAdapter.DeleteCommand = Me.cfCommand
        Me.cfDataAdapter.InsertCommand = Me.cfCommand
        Me.cfDataAdapter.SelectCommand = Me.cfCommand
        Me.cfDataAdapter.UpdateCommand = Me.cfCommand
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
        'lblPurchaseSoftware
        '
        Me.lblPurchaseSoftware.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPurchaseSoftware.BackColor = System.Drawing.Color.Red
        Me.lblPurchaseSoftware.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPurchaseSoftware.Font = New System.Drawing.Font("Eras Bold ITC", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchaseSoftware.ForeColor = System.Drawing.Color.White
        Me.lblPurchaseSoftware.Location = New System.Drawing.Point(0, 465)
        Me.lblPurchaseSoftware.Name = "lblPurchaseSoftware"
        Me.lblPurchaseSoftware.Size = New System.Drawing.Size(936, 20)
        Me.lblPurchaseSoftware.TabIndex = 23
        Me.lblPurchaseSoftware.Text = "Montessori School"
        Me.lblPurchaseSoftware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPurchaseSoftware.Visible = False
        '
        'initial_display_timer
        '
        Me.initial_display_timer.Enabled = True
        Me.initial_display_timer.Interval = 3000
        '
        'unlockTimer
        '
        Me.unlockTimer.Enabled = True
        Me.unlockTimer.Interval = 1000
        '
        'RepairDatabase
        '
        Me.RepairDatabase.Enabled = True
        Me.RepairDatabase.Interval = 15552000
        '
        'stripStatusServer
        '
        Me.stripStatusServer.GripMargin = New System.Windows.Forms.Padding(0)
        Me.stripStatusServer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblServerClient, Me.ToolStripStatusLabel, Me.lblRenewalStatus})
        Me.stripStatusServer.Location = New System.Drawing.Point(112, 447)
        Me.stripStatusServer.Name = "stripStatusServer"
        Me.stripStatusServer.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.stripStatusServer.Size = New System.Drawing.Size(825, 22)
        Me.stripStatusServer.TabIndex = 25
        Me.stripStatusServer.Text = "StatusStrip1"
        '
        'lblServerClient
        '
        Me.lblServerClient.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblServerClient.ForeColor = System.Drawing.Color.Brown
        Me.lblServerClient.Image = CType(resources.GetObject("lblServerClient.Image"), System.Drawing.Image)
        Me.lblServerClient.Name = "lblServerClient"
        Me.lblServerClient.Size = New System.Drawing.Size(27, 17)
        Me.lblServerClient.Text = "-"
        Me.lblServerClient.ToolTipText = "Application Type"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedInner
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel.ForeColor = System.Drawing.Color.Sienna
        Me.ToolStripStatusLabel.Image = CType(resources.GetObject("ToolStripStatusLabel.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(243, 17)
        Me.ToolStripStatusLabel.Text = "Database Server Condition :: Excellent      ::"
        Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripStatusLabel.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.ToolStripStatusLabel.ToolTipText = "Shows how healthy is the database and its connection"
        '
        'lblRenewalStatus
        '
        Me.lblRenewalStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRenewalStatus.ForeColor = System.Drawing.Color.Brown
        Me.lblRenewalStatus.Image = CType(resources.GetObject("lblRenewalStatus.Image"), System.Drawing.Image)
        Me.lblRenewalStatus.Name = "lblRenewalStatus"
        Me.lblRenewalStatus.Size = New System.Drawing.Size(102, 17)
        Me.lblRenewalStatus.Text = "Renewal Status"
        Me.lblRenewalStatus.ToolTipText = "Renewal status"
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
        'timerServerDateTime
        '
        Me.timerServerDateTime.Enabled = True
        Me.timerServerDateTime.Interval = 500000
        '
        'DbDataAdapter
        '
        Me.DbDataAdapter.DeleteCommand = Me.DbCommand
        Me.DbDataAdapter.InsertCommand = Me.DbCommand
        Me.DbDataAdapter.SelectCommand = Me.DbCommand
        Me.DbDataAdapter.UpdateCommand = Me.DbCommand
        '
        'DbCommand
        '
        Me.DbCommand.Connection = Me.DbConnection
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(937, 517)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdShowAll)
        Me.Controls.Add(Me.lblPurchaseSoftware)
        Me.Controls.Add(Me.stripStatusServer)
        Me.Controls.Add(Me.panel_Title)
        Me.Controls.Add(Me.panel_side)
        Me.Controls.Add(Me.panel_down)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.Text = "VallaFen [Class Statistics Module]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.panel_down.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.panel_side.ResumeLayout(False)
        Me.panel_side.PerformLayout()
        CType(Me.picSchoolCrest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_Title.ResumeLayout(False)
        Me.panel_Title.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.LovDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cfDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stripStatusServer.ResumeLayout(False)
        Me.stripStatusServer.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
