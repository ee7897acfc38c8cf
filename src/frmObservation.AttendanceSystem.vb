' Decides whether the attendance combo is editable for the term in cmbTermCode, using that term's
' fEnableAutoAttendance value or, when it reads "SYS", the system-wide settings row, which also
' fills the class fields autoAttendanceSystem and forPresent.
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.ReportSource
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient


Partial Public Class frmObservation
    Inherits System.Windows.Forms.Form

    Private Sub GetAttendanceSystem()

        ' Resetting clears earlier tables so Tables(0) holds only this query's result.
        v11DataSet.Reset()
        ' Doubling single quotes keeps the term code inside the SQL literal, e.g. O'Neil becomes
        ' O''Neil.
        v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableAutoAttendance FROM tbTerm where ftermcode='" & Replace(cmbTermCode.Text, "'", "''") & "'"
        v11DataAdapter.Fill(v11DataSet)
        Dim dtableUpdateTerm As System.Data.DataTable = v11DataSet.Tables(0)

        Dim AutoAttendanceSystemStatus As String = ""

        ' No match or duplicate matches both exit with a message, leaving label and combo
        ' unchanged.
        If dtableUpdateTerm.Rows.Count = 1 Then
            AutoAttendanceSystemStatus = Convert.ToString(dtableUpdateTerm.Rows(0).Item(0))
        Else
            MsgBox("There is no such term.", MsgBoxStyle.Exclamation, "Invalid Term")
            Exit Sub
        End If

        If AutoAttendanceSystemStatus = "Yes" Then

            lblAttendance.Text = "T-Auto Attendance"
            cmbAttendance.Enabled = False

        ElseIf AutoAttendanceSystemStatus = "SYS" Then
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableAutoAttendance, fAttendanceStatus FROM tbStudentAttendanceSettings"
            v11DataAdapter.Fill(v11DataSet)
            Dim dtableGetSettings As System.Data.DataTable = v11DataSet.Tables(0)

            ' Without exactly one settings row, both fields keep their previous values.
            If dtableGetSettings.Rows.Count = 1 Then
                autoAttendanceSystem = Convert.ToString(dtableGetSettings.Rows(0).Item(0))
                forPresent = Convert.ToString(dtableGetSettings.Rows(0).Item(1))
            End If

            ' Only an exact "No" gives manual; any other value, even empty, gives auto.
            If autoAttendanceSystem = "No" Then

                lblAttendance.Text = "Manual Attendance"
                cmbAttendance.Enabled = True

            Else

                lblAttendance.Text = "Auto Attendance"
                cmbAttendance.Enabled = False

            End If

        Else
            ' Any term value other than "Yes" or "SYS" lands here.
            lblAttendance.Text = "T Manual Attendance"
            cmbAttendance.Enabled = True
        End If


    End Sub


End Class
