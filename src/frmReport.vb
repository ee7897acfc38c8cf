''' <summary>
''' Shows a report in a viewer: a timer tick loads the report source once and reports any failure in
''' a message box, and the OK button disposes the viewer before closing the form.
''' </summary>
Public Class frmReport

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.CryRptView.Dispose()
        Me.Close()
    End Sub

    Private Sub timerViewNow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerViewNow.Tick

        Try
            ' Disabling the timer before the assignment means the load is tried only once, even
            ' when it throws.
            Me.timerViewNow.Enabled = False
            Me.CryRptView.ReportSource = FenririoSchooTime.run_rpt_string
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try

    End Sub

    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
