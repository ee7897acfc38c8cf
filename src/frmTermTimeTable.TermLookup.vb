Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmTermTimeTable
    Inherits System.Windows.Forms.Form

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lets a user with the term-management privilege pick a term from the lookup list, adding
    ''' its code to the term list when it is not already there.
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        ' Only the exact value "Yes" grants access; any other value stops here before the
        ' lookup opens.
        If f_manage_term <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        ' These shared lookup settings are assigned on every call, before the dialog opens, so
        ' values left by another lookup are replaced.
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim frm = New me_LOV
        ' ShowDialog is modal, so lov_ID is read only after a term is chosen in the lookup window.
        If frm.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' If the item does not exists in the list add it
        If cmbTermCode.Items.Contains(lov_ID) = False Then
            ' Add the code for the new term
            cmbTermCode.Items.Add(lov_ID)
        End If
        ' Text is set after the Add, so in both branches the chosen code matches an item
        ' already in the list.
        cmbTermCode.Text = lov_ID
        cmdTp.Focus()
    End Sub
End Class
