''' <summary>
''' Asks whether to leave the program. exit_rightnow is True only after Yes; No or closing leaves
''' it False, and the caller stays.
''' </summary>
Public Class frmExit

    Private Sub frmExit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        exit_rightnow = False
    End Sub

    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYes.Click
        exit_rightnow = True
        Me.Close()
    End Sub

End Class
