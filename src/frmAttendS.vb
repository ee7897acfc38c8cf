''' <summary>
''' Lets the user choose an attendance status and optional reason for a single student, exchanging
''' them through the shared att_status and att_status_reason variables. On load, the status list is
''' filled from tbStudentAttendanceStatus using the shared v11 data objects, then prefilled with the
''' current values. OK writes the choices back and closes.
''' </summary>
Public Class frmAttendS

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        att_status = Me.cmbSingle.Text
        att_status_reason = Trim(Me.cmbReason.Text)
        ' A blank choice, including the empty item appended to the list, is saved as "Not
        ' checked".
        If att_status = "" Then
            att_status = "Not checked"
        End If

        Me.Close()
    End Sub

    Private Sub frmAttendS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With v11Connection
            .ConnectionString = appServer
        End With

        Call GET_ATTENDANCE_STATUS()

        ' The current values are prefilled only after the list has been loaded.
        Me.cmbSingle.Text = att_status
        Me.cmbReason.Text = att_status_reason

    End Sub

    Private Sub GET_ATTENDANCE_STATUS()
        'Get status - fron tbStudentAttendanceStatus table

        Try
            ' Resetting drops tables from earlier queries on the shared dataset, so Tables(0)
            ' holds this query's result.
            v11DataSet.Reset()

            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbStudentAttendanceStatus"
            v11DataAdapter.Fill(v11DataSet)

            Dim dt As DataTable = v11DataSet.Tables(0)
            Dim intRows As Integer
            Dim intRow As Integer
            intRows = dt.Rows.Count

            For intRow = 0 To intRows - 1
                Me.cmbSingle.Items.Add(Convert.ToString(dt.Rows(intRow).Item(0)))
            Next intRow
            ' The blank entry lets the user clear the status.
            Me.cmbSingle.Items.Add("")


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        End Try
    End Sub

    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        ' With no status chosen, the reason panel stays hidden.
        If Me.cmbSingle.Text = "" Then
            Exit Sub
        End If
        Me.Height = 142
        Me.Panel2.Visible = True

    End Sub

    Private Sub cmbSingle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSingle.SelectedIndexChanged
        Me.lblReason.Text = "Any Reason for being " & Me.cmbSingle.Text
    End Sub
End Class
