Imports Microsoft.Office
Imports Microsoft.Office.Core
Imports System.Data.OleDb
Partial Public Class me_Info
    Inherits System.Windows.Forms.Form

    Private Sub chkAYE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAYE.CheckedChanged
        ' Checked selects by academic year and term and disables the term-code lookup. Unchecked
        ' reverses this, so only one way of choosing is active.
        If chkAYE.Checked = True Then
            cmbAcademicYear.Enabled = True
            cmbTerm.Enabled = True
            cmbTerm.Text = ""
            lblCoordinator.Text = "..."
            cmbClass.Text = ""
            dateStartTerm.Text = GetCurrentServerDateTime()
            cmbAcademicYear.Text = ""
            cmbTermCode.Enabled = False
            cmdLookupTerm.Enabled = False
        Else
            cmbTermCode.Enabled = True
            cmdLookupTerm.Enabled = True
            cmbAcademicYear.Enabled = False
            cmbTerm.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        v11DataAdapter.SelectCommand.CommandText = "Select tbEnrolledStudent.* FROM tbEnrolledStudent INNER JOIN (tbClass INNER JOIN tbTerm ON tbClass.fClassCode = tbTerm.fClassCode) ON tbEnrolledStudent.fTermCode = tbTerm.fTermCode where tbTerm.fTerm=? and fClass.fAcademicYear=?"
        ' OLE DB binds ? placeholders by position, not by name, so parameters must be added in
        ' query order: term, then academic year. Clearing first keeps repeated clicks from
        ' stacking parameters.
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("fTerm", cmbTerm.Text)
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("fAcademicYear", cmbAcademicYear.Text)
        Dim mySrcDataset As New DataSet()
        v11DataAdapter.Fill(mySrcDataset, "tbEnrolledStudent")
        Dim mySrcTable As DataTable = mySrcDataset.Tables(0)
        dgviewer.SetDataBinding(mySrcDataset, lov_Table)
    End Sub

    Private Sub cmdLookupMaternal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupMaternal.Click
        ' The label text picks which table the lookup dialog lists. "Sponsor" or any other text
        ' means no type is chosen yet.
        If lblSponsor.Text = "Mother" Then
            lov_type = "Maternal"
            lov_Table = "tbMother"
        ElseIf lblSponsor.Text = "Father" Then
            lov_type = "Paternal"
            lov_Table = "tbFather"
        ElseIf lblSponsor.Text = "Guardian" Then
            lov_type = "Guardian"
            lov_Table = "tbGuardian"
        Else
            MsgBox("Click on the Sponsor label to select sponsor and try again.", MsgBoxStyle.Exclamation, "Select Sponsor")
            Exit Sub
        End If

        ' lov_type and lov_Table must be set before the dialog opens. lov_Name and lov_ID are read
        ' only after the modal dialog closes.
        Dim myfrm1 As New me_LOV
        myfrm1.ShowDialog()
        txtMaternal.Text = lov_Name
        txtMotherID.Text = lov_ID
    End Sub


    ''' <summary>
    ''' Each click moves to the next sponsor type: Guardian, Father, Mother, Sponsor, then back to
    ''' Guardian. Any other text also goes to Guardian.
    ''' </summary>
    Private Sub lblSponsor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSponsor.Click
        ' The picked person belongs to the old sponsor type, so it is cleared before the type
        ' changes.
        txtMaternal.Text = ""
        txtMotherID.Text = ""

        If lblSponsor.Text = "Guardian" Then
            lblSponsor.Text = "Father"
        ElseIf lblSponsor.Text = "Mother" Then
            lblSponsor.Text = "Sponsor"
        ElseIf lblSponsor.Text = "Father" Then
            lblSponsor.Text = "Mother"
        Else
            lblSponsor.Text = "Guardian"
        End If
    End Sub

    Private Sub dgviewer_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles dgviewer.Navigate

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtMotherID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMotherID.TextChanged

    End Sub
End Class
