' Declares the form's constructor and disposal, along with fields holding report choice, student,
' arrears and fee values that start at empty, "No", False or zero.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.Windows.Forms.MessageBoxButtons
Imports System.Windows.Forms.MessageBoxIcon
Imports System.Windows.Forms.DialogResult
Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public LoadOption_Table As String = ""
    Dim selected_Report As String = ""
    Dim payForOnlyBooks As String = "No"
    Public isNew_Student As Boolean = False
    Public arrearsDRCR As Double = 0.0
    Public prev_totalFees As Double = 0.0
    Dim noTermStud As Integer = 0

    ''' <summary>
    ''' InitializeComponent builds the designer controls, so it has to run before any control is
    ''' touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not when finalizing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths.
        MyBase.Dispose(disposing)
    End Sub
End Class
