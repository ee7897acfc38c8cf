' Loads the photo of the employee whose ID is in txtEmpID from tbemployee into pic_emp, and shows
' the bundled ContactsBIS image when there is no matching row, the picture is null or any step
' throws. The salary item click handler sets lov_add, lov_type and lov_Table, shows a me_LOV
' dialog, and copies lov_ID into txtSalaryItem only when the dialog returns OK.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.DataRow
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

    Private Sub FindEmployeePicture()

        ' declare picture
        Dim xSysPhoto() As Byte
        ' Declared outside the Try so the Catch block can still see the connection and close it if
        ' it is open.
        Dim MyConnection As OleDbConnection
        MyConnection = New OleDbConnection


        Try

            Dim DtSet As DataTable
            Dim MyCommand As OleDbDataAdapter
            Dim objstream As MemoryStream

            ' create a connection with oledb provide with connection string

            MyConnection.ConnectionString = appServer
            MyConnection.Open()

            ' Create a select statement that searches for the employee picture...

            objstream = New MemoryStream
            MyCommand = New OleDbDataAdapter("SELECT fPicture FROM tbemployee  WHERE fEmpID=?", MyConnection)
            ' OleDb binds parameters by their position against the ? placeholder, so the "@fEmpID"
            ' name does not matter; the ID is trimmed so stray spaces still match.
            MyCommand.SelectCommand.Parameters.AddWithValue("@fEmpID", Trim(txtEmpID.Text))
            DtSet = New DataTable


            'Fill the dataset.
            MyCommand.Fill(DtSet)

            If DtSet.Rows.Count > 0 Then
                ' The default is set before the null check, so a matching row whose fPicture is
                ' null still shows ContactsBIS.
                pic_emp.Image = My.Resources.ContactsBIS
                'get picture value
                If Not IsDBNull(DtSet.Rows(0)("fPicture")) Then

                    xSysPhoto = DtSet.Rows(0)("fPicture")

                    ' load buffer array with picture string
                    For Each xBuff As Byte In xSysPhoto
                        ' write picture string to buffer
                        objstream.WriteByte(xBuff)

                    Next xBuff


                    ' fill picture with buffer data
                    pic_emp.Image = Image.FromStream(objstream)

                End If
            Else
                pic_emp.Image = My.Resources.ContactsBIS
            End If

            'close connection
            MyConnection.Close()

        Catch ex As Exception
            ' Any failure, including bytes that cannot be decoded as an image, ends with the
            ' connection closed and the default picture shown.
            If MyConnection.State = ConnectionState.Open Then MyConnection.Close()
            pic_emp.Image = My.Resources.ContactsBIS
        End Try

    End Sub

    Private Sub cmdSalaryItem_Click(sender As Object, e As EventArgs) Handles cmdSalaryItem.Click
        lov_add = False
        lov_type = "Salary Item"
        lov_Table = "tbSalaryItem"
        Dim lovEntry As New me_LOV
        ' If the dialog is cancelled or closed, txtSalaryItem keeps its previous value.
        If lovEntry.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtSalaryItem.Text = lov_ID
    End Sub
End Class
