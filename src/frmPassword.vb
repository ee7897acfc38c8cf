''' <summary>
''' Shows a password prompt whose load step fills lblInfo with a notice of who may enter SBA scores.
''' Login, by button or by Enter while the button is enabled, copies the typed text unchecked into
''' the shared tempPass field and closes the form. cmdClose_Click has no Handles clause.
''' </summary>
Public Class frmPassword

    Private Sub frmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.lblInfo.Text = "Please enter your password to continue." _
        & vbNewLine & vbNewLine & "Those who can enter SBA scores:" & vbNewLine _
        & "1. Class Teacher," & vbNewLine _
        & "2. Subject Teacher, and" & vbNewLine _
        & "3. Class Assigned Examiners."

    End Sub

    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        tempPass = txtUserPassword.Text
        Me.Close()
    End Sub

    Private Sub txtUserPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUserPassword.KeyDown
        ' If cursor on login name box is flashing, then just login
        If e.KeyCode = Keys.Enter Then
            If cmdLogin.Enabled = True Then
                Call cmdLogin_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
