''' <summary>
''' Lets the user choose or type an employee's bank name, address and account, reading them from the
''' shared bank_name, bank_address and bank_account at load and writing them back only on OK. Bank
''' names for the list come from tbBank, and the bank button opens the me_LOV dialog, set up through
''' the shared lov_ values, whose chosen lov_Name is added and selected.
''' </summary>
Public Class frmEmpBank

    Private Sub frmRemarks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myConnection.ConnectionString = appServer
        GET_BANKS()
        cmbBank.Text = bank_name
        txtBankAddress.Text = bank_address
        txtBankAccount.Text = bank_account
    End Sub

    Private Sub GET_BANKS()
        Dim fill_banks As New DataSet
        myDataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbBank"
        myDataAdapter.Fill(fill_banks)
        Dim dtTable As DataTable = fill_banks.Tables(0)
        'Count the records in dtTAble(1)
        Dim icount As Integer
        icount = dtTable.Rows.Count
        cmbBank.Items.Clear()
        Dim ctrCol, i As Integer
        For i = 0 To icount - 1
            ctrCol = 0
            cmbBank.Items.Add(Convert.ToString((dtTable.Rows(i).Item(ctrCol))))
        Next i
        ' A trailing blank item lets the user clear the bank choice.
        cmbBank.Items.Add("")
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        bank_name = Trim(cmbBank.Text)
        bank_address = Trim(txtBankAddress.Text)
        bank_account = Trim(txtBankAccount.Text)
        ' Closing the form any other way keeps the previous shared values.
        Me.Close()
    End Sub


    Private Sub cmdBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBank.Click
        lov_type = "Bank"
        lov_Table = "tbBank"
        lov_add = True
        Dim loads As New me_LOV
        If loads.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' This check stops a name already in the list from being added twice.
        If cmbBank.Items.Contains(lov_Name) Then
        Else
            cmbBank.Items.Add(lov_Name)
        End If
        cmbBank.Text = lov_Name
    End Sub
End Class
