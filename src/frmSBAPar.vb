''' <summary>
''' Edits four label and limit pairs plus a raw ES label, held in shared sba_ variables. On load the
''' controls are filled from those variables. Only the parameters button copies trimmed labels and
''' numeric limits back before closing, while OK closes without saving.
''' </summary>
Public Class frmSBAPar

    Private Sub cmdSBAParameters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSBAParameters.Click
        SetParameters()
        Me.Close()
    End Sub

    Private Sub SetParameters()
        sba_1_label = Trim(txt_sba_label_1.Text)
        sba_2_label = Trim(txt_sba_label_2.Text)
        sba_3_label = Trim(txt_sba_label_3.Text)
        sba_4_label = Trim(txt_sba_label_4.Text)

        ' Val reads only the leading number, so "12abc" gives 12 and blank or non-numeric text
        ' gives 0.
        sba_1_limit = Val(cmbL1.Text)
        sba_2_limit = Val(cmbL2.Text)
        sba_3_limit = Val(cmbL3.Text)
        sba_4_limit = Val(cmbL4.Text)

        sba_raw_es_label = Trim(txt_raw_es_label.Text)
    End Sub

    Private Sub RestoreParameters()
        txt_sba_label_1.Text = sba_1_label
        txt_sba_label_2.Text = sba_2_label
        txt_sba_label_3.Text = sba_3_label
        txt_sba_label_4.Text = sba_4_label

        cmbL1.Text = CStr(sba_1_limit)
        cmbL2.Text = CStr(sba_2_limit)
        cmbL3.Text = CStr(sba_3_limit)
        cmbL4.Text = CStr(sba_4_limit)

        txt_raw_es_label.Text = sba_raw_es_label

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Closes without calling SetParameters, so any edits are discarded.
        Me.Close()
    End Sub

    Private Sub frmSBAPar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RestoreParameters()
    End Sub
End Class
