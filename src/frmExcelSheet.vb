''' <summary>
''' Asks the name of the workbook sheet to import and hands it back in xsheet, without the "$"
''' that the callers add. Cancel or closing leaves xsheet as it was.
''' </summary>
Public Class frmExcelSheet

    Private Sub frmExcelSheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtSheet.Text = If(xsheet = "", "Sheet1", xsheet)
        txtSheet.SelectAll()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If Trim(txtSheet.Text) = "" Then
            MsgBox("Please enter the name of the sheet to import.", MsgBoxStyle.Exclamation, "Excel Sheet")
            txtSheet.Focus()
            Exit Sub
        End If
        xsheet = Trim(txtSheet.Text)
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
