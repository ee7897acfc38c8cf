' Declares the controls and data-access objects of a Windows Forms window for building term
' timetables, plus three fields that hold state while the form runs. The constructor must run
' InitializeComponent before any of these fields are used, because each control field stays
' Nothing until that call creates and places it. Every field is declared WithEvents, so any method
' with a Handles clause naming one of them is attached when the field is assigned and moved over
' if the field is replaced. Dispose releases the designer's component container first and then
' lets the base Form release its window and child controls.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Logging
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTermTimeTable
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, not only this form,
    ''' so renaming or retyping one can break callers outside this class.
    ''' </summary>
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Three separate sets of OleDb connection, command and adapter are declared, each sharing one
    ''' connection and one command type; nothing shown ties any of them to v11DataSet.
    ''' </summary>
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
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This is the older DataGrid control rather than DataGridView, so code that fills or reads it
    ''' must use DataGrid members such as DataSource, DataMember and CurrentRowIndex.
    ''' </summary>
    Friend WithEvents dgviewer As System.Windows.Forms.DataGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The academic year, term, class and term-code selectors are plain ComboBoxes, so their values
    ''' are only as trustworthy as the items and text placed in them, since a ComboBox's Text may
    ''' hold typed input that matches no item.
    ''' </summary>
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents dateStartTerm As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupTerm As System.Windows.Forms.Button
    Friend WithEvents cmbTermCode As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTipFeeMgt As System.Windows.Forms.ToolTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtStudentCordinator As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdRemove As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdTp As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The duplicate-term controls are grouped on their own panel, so hiding or disabling
    ''' panel_DuplicateTerm affects cmdDup and cmbTCD together.
    ''' </summary>
    Friend WithEvents panel_DuplicateTerm As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdDup As System.Windows.Forms.Button
    Friend WithEvents cmbTCD As System.Windows.Forms.ComboBox
    Friend WithEvents cmdAddCurrentStructure As System.Windows.Forms.Button
    Friend WithEvents chkDuplicate As System.Windows.Forms.CheckBox
    Friend WithEvents cmbDay As System.Windows.Forms.ComboBox
    Friend WithEvents cmbOrder As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbTimePeriod As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLookupS_1 As System.Windows.Forms.Button
    Friend WithEvents cmbS_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdUserLov As System.Windows.Forms.Button
    Friend WithEvents cmbClassMaster As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTeacherType As System.Windows.Forms.ComboBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Although named with a txt prefix, txtS_1 and txtClassTeacherID are Labels, so they show a
    ''' value but the user cannot type into them; only code can set their Text.
    ''' </summary>
    Friend WithEvents txtS_1 As System.Windows.Forms.Label
    Friend WithEvents txtClassTeacherID As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabTimeTableEntries As System.Windows.Forms.TabPage
    Friend WithEvents tabClassTermSubjects As System.Windows.Forms.TabPage
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The slot controls come in twelve matching groups: chk1 to chk12, cmbS1 to cmbS12, txtS1 to
    ''' txtS12 and cmdLookupS1 to cmdLookupS12, so a change to how one slot behaves must be made for
    ''' all twelve.
    ''' </summary>
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdLookupS1 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS12 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS11 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS10 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS9 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS8 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS7 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS6 As System.Windows.Forms.Button
    Friend WithEvents cmdLookupS5 As System.Windows.Forms.Button
    Friend WithEvents txtS1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdLookupS4 As System.Windows.Forms.Button
    Friend WithEvents cmbS1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLookupS3 As System.Windows.Forms.Button
    Friend WithEvents cmbS2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLookupS2 As System.Windows.Forms.Button
    Friend WithEvents cmbS3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS12 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS11 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS5 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS10 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS6 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS9 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS7 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS8 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS8 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS7 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS9 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS6 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS10 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS5 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS11 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS4 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS12 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS3 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtS2 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmbNoSubjects is a ComboBox, so any count read from it arrives as text or a selected item
    ''' and must be converted before it is used as a number.
    ''' </summary>
    Friend WithEvents cmbNoSubjects As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdUpdateOrder As System.Windows.Forms.Button
    Friend WithEvents cmbAlias As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

    ''' <summary>
    ''' curAY and curTerm start as Nothing, not an empty string, so code comparing or concatenating
    ''' them before they are first assigned must allow for Nothing.
    ''' </summary>
    Private curAY As String
    Private curTerm As String
    ''' <summary>
    ''' The initializer runs before the constructor body, so this flag is already True while
    ''' InitializeComponent runs and stays True until some code clears it.
    ''' </summary>
    Private change_value_order_to_1 As Boolean = True ' for setting all timetable orders to 1

    ''' <summary>
    ''' InitializeComponent has to be the first call here, because any statement added before it
    ''' that touches a control field would find that field still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the runtime's finalizer calls Dispose, and managed objects must
        ' not be touched then, so the container is released only on an explicit Dispose;
        ' components may also be Nothing when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last so the Form releases its own handle and child controls after
        ' the container's items are gone, and it runs whether or not the guarded block ran.
        MyBase.Dispose(disposing)
    End Sub

End Class
