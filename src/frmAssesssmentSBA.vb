' Declares a Windows form's controls and private state, with a constructor that builds the
' controls and a Dispose override that releases the form's component container before the base
' form.
Imports System.Data.OleDb
Imports System.ComponentModel

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft
Imports CrystalDecisions.ReportSource

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAssesssmentSBA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents txt_sba_label_raw_es As System.Windows.Forms.TextBox
    Friend WithEvents cmbTotal_ES As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cmbAchievedRawES As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label

    Public LoadOption_Table As String = ""
    Public LoadOption_Field As ComboBox

    Dim noEStudents As Integer = 0
    Dim noAssessments As Integer = 0
    Dim myStudID As String()

    Dim n As Integer = 0

    Dim _n_checker As Integer = -1

    Dim ex_AcademicYear As String

    Dim ex_A As Double
    Dim ex_B As Double

    Dim archive As String = ""
    Dim refreshed_term_days As Integer = 0
    Dim classTeacherLogin As String = ""
    Dim classSubjectTeacherEmpID As String = ""
    Dim classSubjectTeacherLogin As String = ""
    Dim goDisplay As Boolean = False

    Dim fsubjno As Integer = 0

    Dim stu_name_cmd As String = ""
    Dim term_grade_type As String = ""
    Dim curAY As String
    Dim curTerm As String

    ''' <summary>
    ''' InitializeComponent creates the controls, so any code using them must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' When disposing is False, only MyBase.Dispose runs. When components is Nothing, there
            ' is nothing in the container to release.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
