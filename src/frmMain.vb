' Main window of a school administration program. It holds the menu strip, the side and bottom
' button panels, the title area and several OLE DB groups, each with a connection, a command, an
' adapter and a data set. On load it points the Lov connection at appServer and reads fSchoolName
' from tbClientSchool into the title label. It then shows the logged-in user's name and id,
' mirrors floggingstatus in a check box, and opens frmProfessionalLook as a child window when the
' professional view menu item is checked. Public fields carry school and trial values, and Win32
' imports are declared for launching files and raising windows.
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer-built controls declared WithEvents, so any method with a matching Handles clause is
    ''' attached to a control when it is assigned. Each stays Nothing until it is created, so code
    ''' that touches a control must run after InitializeComponent.
    ''' </summary>
    Friend WithEvents frmOptions As System.Windows.Forms.Button
    Friend WithEvents panel_down As System.Windows.Forms.Panel
    Friend WithEvents cmdStudents As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdReport As System.Windows.Forms.Button
    Friend WithEvents cmdAdministration As System.Windows.Forms.Button
    Friend WithEvents panel_side As System.Windows.Forms.Panel
    Friend WithEvents cmdEnterMarks As System.Windows.Forms.Button
    Friend WithEvents cmdEnrollStudent As System.Windows.Forms.Button
    Friend WithEvents cmdTutorials As System.Windows.Forms.Button
    Friend WithEvents picSchoolCrest As System.Windows.Forms.PictureBox
    Friend WithEvents panel_Title As System.Windows.Forms.Panel
    ''' <summary>
    ''' Keeps its designer text unless Load finds at least one row in tbClientSchool.
    ''' </summary>
    Friend WithEvents lblSchoolName As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseAllWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Lov connection, adapter and data set are the group that Load uses to read the school
    ''' name; the connection string is assigned at run time, not in the designer.
    ''' </summary>
    Friend WithEvents LovConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents LovDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents LovCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents LovDataSet As System.Data.DataSet
    Friend WithEvents lblSchoolLine As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MySchoolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToggleAllBarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnrollToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssessmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminalReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserGroupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Filled once in Load from fappusername and fappuserid; later changes to those values are not
    ''' reflected here.
    ''' </summary>
    Friend WithEvents lblUserLoggedIn As System.Windows.Forms.Label
    Friend WithEvents ShortMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMTPServerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StudentGuardiansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sfDataSet As System.Data.DataSet
    Friend WithEvents sfConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents sfCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents sfDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents cfDataSet As System.Data.DataSet
    Friend WithEvents cfConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents cfCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents cfDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BuySoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AdministrationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Set in Load from floggingstatus, so its initial state reflects that value rather than a
    ''' designer default.
    ''' </summary>
    Friend WithEvents chkLoggingStatus As System.Windows.Forms.CheckBox
    Friend WithEvents ToggleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SideBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchoolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SchoolInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdInfoCentre As System.Windows.Forms.Button
    Friend WithEvents SchoolWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblTimeRun As System.Windows.Forms.Label
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ServerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedServerDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserMonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RepairDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockUserSessionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentPerformanceHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RenewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblRenewalStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LogOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdLogoff As System.Windows.Forms.Button
    ''' <summary>
    ''' Its Checked state when Load runs decides whether frmProfessionalLook opens at startup.
    ''' </summary>
    Friend WithEvents ProfessionalViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdAccounts As System.Windows.Forms.Button
    Friend WithEvents AccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageTermFeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickBasicSettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdEmployee As System.Windows.Forms.Button
    Friend WithEvents StaffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalaryItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayRollToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region " PLATFORM-INVOKE AND SINGLETONS "

    ''' <summary>
    ''' ANSI shell call that opens a file, folder or URL with its associated program; per Win32
    ''' convention, a return value greater than 32 means success.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, _
    ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ' The SW_NORMAL constant is used to specify the state of the opened window.
    Const SW_NORMAL As Short = 1

    ''' <summary>
    ''' Changes the show state of the window whose handle is given, for example restoring or showing
    ''' it.
    ''' </summary>
    Private Declare Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

    ''' <summary>
    ''' Finds a top-level window by class name and/or title and returns its handle, or 0 when none
    ''' matches.
    ''' </summary>
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer

    ''' <summary>
    ''' Brings a window to the front. Together with FindWindow and ShowWindow, it can raise an
    ''' already running window instead of opening another.
    ''' </summary>
    Private Declare Function SetForegroundWindow Lib "user32" (ByVal hwnd As Integer) As Integer

#End Region

#Region " DEFINE FORM LEVEL VARIABLES "
    ''' <summary>
    ''' Public fields on the form instance, so any code holding the main form can read or write
    ''' them. Load does not assign them; it writes the school name straight into lblSchoolName.
    ''' </summary>
    Public school_Name As String
    Public school_Contact As String
    Public startDate As Date
    Public sessionsPerDay As Short
    Public trialDays As Short 'The number of days after which trial license expires
    Public currentDay As Short 'The current day in the trial period
    Public currentSession As Short 'The current session in the academic calendar
    Public totalSessions As Short 'the total sessions that will pass
    Public trialStatus As String ' Whether the license of the product is on demo
    Public mySchool_ID As String
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because Load and every handler dereference the controls
    ''' it creates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form still releases its handle and child controls
        ' even if disposing the component container throws.
        Try
            ' components is only non-Nothing when the designer added container-owned components,
            ' and it is only disposed on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before Fill runs, because Fill opens this
        ' connection. Fill also closes it again when it found it closed.
        LovConnection.ConnectionString = appServer
        Try
            ' A new select command is built on every load and replaces whatever SelectCommand the
            ' designer gave the adapter.
            LovDataAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT fSchoolName FROM tbClientSchool", LovConnection)
            ' Reset drops earlier tables and schema, so Tables(0) after Fill is this query's
            ' result and not a stale table from an earlier fill.
            LovDataSet.Reset()
            LovDataAdapter.Fill(LovDataSet)
            ' Only the first column of the first row is used. With zero rows the label is left
            ' unchanged; a DBNull value becomes an empty string through Convert.ToString.
            If LovDataSet.Tables(0).Rows.Count > 0 Then lblSchoolName.Text = Convert.ToString(LovDataSet.Tables(0).Rows(0).Item(0))
        Catch ex As Exception
            ' Any failure, such as a bad connection string or a missing table, is shown as a
            ' warning and loading continues. The user label and logging check box below are still
            ' filled.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "School")
        End Try
        ' For example, fappusername "admin" and fappuserid "7" produce "Logged in: admin [7]".
        lblUserLoggedIn.Text = "Logged in: " & fappusername & " [" & fappuserid & "]"
        ' The box is checked only when floggingstatus equals "Yes"; any other value leaves it
        ' unchecked.
        chkLoggingStatus.Checked = (floggingstatus = "Yes")
        ' A new frmProfessionalLook is created on every load while the item is checked. Setting
        ' MdiParent requires this form to be an MDI container, otherwise an ArgumentException is
        ' thrown.
        If ProfessionalViewToolStripMenuItem.Checked Then
            Dim q As New frmProfessionalLook
            q.MdiParent = Me
            q.Show()
        End If
    End Sub

End Class
