''' <summary>
''' Gathers extra search filters and turns them into a SQL-style condition fragment stored in
''' more_parameters. On load, the controls are filled from shared f-prefixed fields, so earlier
''' choices reappear. OK copies the controls back into those fields and then builds the fragment.
''' Cancel clears the fragment. The fields and more_parameters are declared outside this class and
''' read by whoever opens the form.
''' </summary>
Public Class frmMorePar

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Clearing the fragment means no extra conditions apply. The saved f fields are left
        ' untouched, so the next opening still shows the last accepted choices.
        more_parameters = ""
        Me.Close()

    End Sub
    Private Sub MemoriseParameters()
        feyelenses = cmbEyeLenses.Text
        ' Val reads only a leading number and gives 0 for blank or non-numeric text.
        fheight = Val(txtHeight.Text)
        fheight_to = Val(txtHeight_to.Text)
        fweight = Val(txtWeight.Text)
        fweight_to = Val(txtWeight_to.Text)
        fleftie = cmbLeftie.Text
        fcomplexion = cmbComplexion.Text

        fm_status = cmbSt_Status.Text
        fm_dob.Value = dateDOB.Value
        fbatch = cmbBatch.Text
        fnote = Trim(txtNote.Text)
        If chkDOB.Checked = True Then
            fdob_go = True
        Else
            fdob_go = False
        End If
    End Sub
    Private Sub RestoreParameters()
        cmbEyeLenses.Text = feyelenses
        txtHeight.Text = fheight
        txtHeight_to.Text = fheight_to
        txtWeight.Text = fweight
        txtWeight_to.Text = fweight_to
        cmbLeftie.Text = fleftie
        cmbComplexion.Text = fcomplexion

        cmbSt_Status.Text = fm_status
        dateDOB.Value = fm_dob.Value
        cmbBatch.Text = fbatch
        txtNote.Text = fnote
        If fdob_go = True Then
            chkDOB.Checked = True
        Else
            chkDOB.Checked = False
        End If

    End Sub
    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Saving before building keeps the restored controls in step with the fragment that was
        ' last produced.
        MemoriseParameters()
        SetParameters()
        Me.Close()

    End Sub
    Private Sub SetParameters()
        Dim date_from, date_to As New DateTimePicker
        If chkDOB.Checked Then
            ' With the box ticked, the range covers the whole chosen day, e.g. 5-Mar-1990 12:00 AM
            ' to 5-Mar-1990 11:59 PM. A named month leaves no doubt over which number is the day
            ' and which the month.
            date_from.Value = CDate(dateDOB.Value.Day & "-" & GetMonth(dateDOB.Value.Month) & "-" & dateDOB.Value.Year & " 12:00 AM")
            date_to.Value = CDate(dateDOB.Value.Day & "-" & GetMonth(dateDOB.Value.Month) & "-" & dateDOB.Value.Year & " 11:59 PM")
        Else
            ' Unticked, the range runs from 1900 to 2100, so date of birth barely restricts
            ' anything. The day is capped at that month's length in those years, e.g. 29 Feb
            ' becomes 28-Feb-1900, since neither year is a leap year.
            date_from.Value = CDate(Math.Min(dateDOB.Value.Day, Date.DaysInMonth(1900, dateDOB.Value.Month)) & "-" & GetMonth(dateDOB.Value.Month) & "-" & "1900" & " 12:00 AM")
            date_to.Value = CDate(Math.Min(dateDOB.Value.Day, Date.DaysInMonth(2100, dateDOB.Value.Month)) & "-" & GetMonth(dateDOB.Value.Month) & "-" & "2100" & " 11:59 PM")
        End If
        ' The condition ends with a trailing "and", so the caller must append a further condition.
        ' An empty drop-down choice gives LIKE '%%', which matches any value of that field. Val
        ' turns blank text into 0, and an upper bound of 0 sets no upper limit.
        more_parameters = " fnote like '%" & Replace(Trim(txtNote.Text), "'", "''") & "%' and " & _
        " fDOB>=#" & date_from.Value & "# and  " & _
       " fDOB<=#" & date_to.Value & "# and " & _
       " fbatch like '%" & cmbBatch.Text & "%' and  " & _
       " fstatus like '%" & cmbSt_Status.Text & "%' and   " & _
       " fcomplexion like '%" & cmbComplexion.Text & "%' and  " & _
       " feyelenses like '%" & cmbEyeLenses.Text & "%' and " & _
       " fleftie like '%" & cmbLeftie.Text & "%' and " & _
       "fheight >= " & Val(txtHeight.Text) & "  and (fheight <= " & Val(txtHeight_to.Text) & " or " & Val(txtHeight_to.Text) & " = 0)" & _
        "  and fweight >= " & Val(txtWeight.Text) & "  and (fweight <= " & Val(txtWeight_to.Text) & " or " & Val(txtWeight_to.Text) & " = 0) and "

    End Sub
    ''' <summary>
    ''' Maps 1 to 12 to a three-letter English month name; any other number falls back to "Jan".
    ''' </summary>
    Function GetMonth(ByVal x As Integer) As String
        Select Case x
            Case 1
                Return "Jan"
            Case 2
                Return "Feb"
            Case 3
                Return "Mar"
            Case 4
                Return "Apr"
            Case 5
                Return "May"
            Case 6
                Return "Jun"
            Case 7
                Return "Jul"
            Case 8
                Return "Aug"
            Case 9
                Return "Sep"
            Case 10
                Return "Oct"
            Case 11
                Return "Nov"
            Case 12
                Return "Dec"
            Case Else
                Return "Jan"
        End Select


    End Function

    Private Sub frmMorePar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ResizeForm()
        ' Each opening refills the controls from the saved fields.
        RestoreParameters()
        cmbEyeLenses.Focus()

    End Sub
    Private Sub ResizeForm()

        ' Centres sPanel on the form; the halved difference is rounded when stored as an Integer.
        Dim x As Integer = (Me.Width - sPanel.Width) / 2
        Dim y As Integer = (Me.Height - sPanel.Height) / 2
        sPanel.Location = New Point(x, y)
    End Sub

End Class
