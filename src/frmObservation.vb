' Declares the fields of a Windows form: its controls, held as WithEvents references, and plain
' state fields that start as empty strings, 0, -1, True or Nothing. The constructor builds the
' controls, and Dispose frees the component container before the base Form cleans up.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Windows.Forms
Imports System.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmObservation

    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any handler bound with Handles follows the field, so assigning a new
    ''' control to one of these fields moves its event handlers to that control.
    ''' </summary>
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents timeCreated As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateCreated As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents cmbAY As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblStudentInfo As System.Windows.Forms.Label
    Friend WithEvents lblNoAssessment As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolTipAss As System.Windows.Forms.ToolTip
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmdeSign As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmdSubjTeacher As System.Windows.Forms.Button
    Friend WithEvents panel_all As System.Windows.Forms.Panel
    Friend WithEvents cmbSelectSubj As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdSubjObs As System.Windows.Forms.Button
    Friend WithEvents lblSubjectCode As System.Windows.Forms.Label
    Friend WithEvents cmdGrade As System.Windows.Forms.Button
    Friend WithEvents cmbGrade As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dgviewer As System.Windows.Forms.DataGridView
    Friend WithEvents BS As System.Windows.Forms.BindingSource
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents timeObs As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents dateObs As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPrediction As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecial As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtClassroomSetting As System.Windows.Forms.TextBox
    Friend WithEvents txtObservation As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrediction As System.Windows.Forms.Button
    Friend WithEvents cmdSpecial As System.Windows.Forms.Button
    Friend WithEvents cmdObservation As System.Windows.Forms.Button
    Friend WithEvents cmdSetting As System.Windows.Forms.Button
    Friend WithEvents cmdLocation As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbAchievement As System.Windows.Forms.ComboBox
    Friend WithEvents lblGrade As System.Windows.Forms.Label
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents cmdAchievement As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents cmdSelectGrade As System.Windows.Forms.Button
    Friend WithEvents picMinimizeForm As System.Windows.Forms.PictureBox
    Friend WithEvents cmdAutorize As System.Windows.Forms.Button
    Friend WithEvents myProgressBar As System.Windows.Forms.ProgressBar

    Dim refreshed_term_days As Integer = 0

    Dim archive As String = ""
    Dim _n_checker As Integer = -1
    Dim stu_name_cmd As String = ""
    Dim noEStudents As Integer = 0
    ''' <summary>
    ''' Declared with no size, so the array is Nothing until something allocates it, and reading
    ''' Length or any element before then throws NullReferenceException.
    ''' </summary>
    Dim myStudID() As String
    Dim n As Integer = 0

    ''' <summary>
    ''' Has no initializer, so it starts as Nothing rather than "", unlike its string neighbours;
    ''' the parent names below and curAY and curTerm behave the same way.
    ''' </summary>
    Dim ex_AcademicYear As String
    Dim student_ambition As String = ""

    Dim mother_name As String
    Dim father_name As String
    Dim guardian_name As String

    ''' <summary>
    ''' Public, so code outside the form can set these before or after showing it; LoadOption_Field
    ''' holds a reference to a ComboBox and is Nothing until one is assigned.
    ''' </summary>
    Public LoadOption_Table As String = ""
    Public LoadOption_Field As ComboBox

    Private _msg As Boolean = True

    Private curAY, curTerm As String

    Dim forPresent As String = ""
    Dim autoAttendanceSystem As String = ""

    ''' <summary>
    ''' InitializeComponent creates the controls and stores them in the fields above, so any setup
    ''' that touches a control has to come after this call or it will find Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is False when cleanup comes from the finalizer, and managed
            ' objects such as the container must not be touched then; the Nothing check covers a
            ' form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base Form's Dispose still runs if components.Dispose throws,
            ' so the window handle is released either way.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
