''' <summary>
''' A term's fees (tbTermFees): choose a term, list its fees, add one, update an amount, remove one.
''' </summary>
Public Class frmTermFees
    ''' <summary>
    ''' Hold the current academic year and term read from tbOFFICE at load. LOAD_TERMCODE lists only
    ''' the term codes that match them.
    ''' </summary>
    Dim curAY As String
    Dim curTerm As String
    ''' <summary>The term to show first, when the caller names one.</summary>
    Public termCode As String = ""

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The chosen term is shown through ShowTerm, which also adds it to the list when needed.
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        If f_acct_view <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim f As New me_LOV
        If f.ShowDialog() <> DialogResult.OK Then Exit Sub
        ShowTerm(lov_ID)
    End Sub

    ''' <summary>
    ''' Adding new fee names is allowed here. Only the text is set; cmbFeeName's list stays as
    ''' GET_FEENAME loaded it.
    ''' </summary>
    Private Sub cmdLookupFeeName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupFeeName.Click
        lov_add = True
        lov_type = "Fee Name"
        lov_Table = "tbFeeName"
        Dim f As New me_LOV
        If f.ShowDialog() <> DialogResult.OK Then Exit Sub
        cmbFeeName.Text = lov_Name
    End Sub

    ''' <summary>
    ''' Adds the code when it is missing, so a term outside the current year can still be chosen.
    ''' Setting Text to a listed item selects it, and when the selection changes,
    ''' SelectedIndexChanged reloads the term's class and fees.
    ''' </summary>
    Private Sub ShowTerm(ByVal code As String)
        If cmbTermCode.Items.Contains(code) = False Then
            cmbTermCode.Items.Add(code)
        End If
        cmbTermCode.Text = code
    End Sub

    ''' <summary>
    ''' Runs two chained lookups. The tbTerm row supplies the class code, start date and term name,
    ''' and the class code then selects the tbClass row that supplies the class, master, year and
    ''' alias. When the term isn't found exactly once, mycode stays "" and the start date falls back
    ''' to the server's current time.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        Dim mycode As String = ""
        Dim [myClass] As DataTable
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=@TermCode"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet, "Term")
        [myClass] = v11DataSet.Tables("Term")
        If [myClass].Rows.Count = 1 Then
            mycode = Convert.ToString([myClass].Rows(0).Item(0))
            dateStartTerm.Value = Convert.ToDateTime([myClass].Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString([myClass].Rows(0).Item(2))
        Else
            dateStartTerm.Value = GetCurrentServerDateTime().Value
            cmbTerm.Text = ""
        End If
        ' Drops the term table so the class query fills into an empty data set.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fClassMaster,fAcademicYear,fAlias FROM tbClass WHERE fClassCode=@ClassCode"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ClassCode", mycode)
        v11DataAdapter.Fill(v11DataSet, "Class")
        Dim myAYs As DataTable = v11DataSet.Tables("Class")
        ' When there is not exactly one class row, all four class fields are cleared.
        If myAYs.Rows.Count = 1 Then
            cmbClass.Text = Convert.ToString(myAYs.Rows(0).Item(0))
            txtStudentCordinator.Text = Convert.ToString(myAYs.Rows(0).Item(1))
            cmbAcademicYear.Text = Convert.ToString(myAYs.Rows(0).Item(2))
            cmbAlias.Text = Convert.ToString(myAYs.Rows(0).Item(3))
        Else
            cmbClass.Text = ""
            cmbAcademicYear.Text = ""
            txtStudentCordinator.Text = ""
            cmbAlias.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The current year and term must be read before LOAD_TERMCODE, which filters by them. The
    ''' caller's termCode is applied last, after the lists are loaded, so ShowTerm can add it and
    ''' select it.
    ''' </summary>
    Private Sub frmTermFees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        GetCurrentAYnTerm()
        LOAD_TERMCODE()
        GET_FEENAME()
        ' Defaults the students scope to the first entry in cmbStudents' list, which must have at
        ' least one item.
        cmbStudents.SelectedIndex = 0
        If termCode <> "" Then ShowTerm(termCode)
    End Sub

    ''' <summary>
    ''' Needs at least one tbOFFICE row, and only the first is read. Unlike the other queries in
    ''' this form, it has no Try.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet, "OFFICE")
        Dim t As DataTable = v11DataSet.Tables("OFFICE")
        curAY = Convert.ToString(t.Rows(0).Item(0))
        curTerm = Convert.ToString(t.Rows(0).Item(1))
    End Sub

    ''' <summary>Lists the terms of the current term and academic year.</summary>
    Private Sub LOAD_TERMCODE()
        Dim t As DataTable
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm=@Term and fTermName like @AY"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@Term", curTerm)
            ' The leading % matches term names that end with the academic year. For example, curAY
            ' "2023/2024" matches "Term 1 2023/2024".
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@AY", "%" & curAY)
            v11DataAdapter.Fill(v11DataSet, "Term")
            t = v11DataSet.Tables("Term")
            cmbTermCode.Items.Clear()
            For s As Integer = 0 To t.Rows.Count - 1
                cmbTermCode.Items.Add(Convert.ToString(t.Rows(s).Item(0)))
            Next
            ' The blank entry at the end lets the user select no term. cmdAdd_Click refuses an
            ' empty term code.
            cmbTermCode.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills cmbFeeName's list from every row of tbFeeName. Errors are only shown.
    ''' </summary>
    Private Sub GET_FEENAME()
        Dim t As DataTable
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbFeeName"
            v11DataAdapter.Fill(v11DataSet, "Fee")
            t = v11DataSet.Tables("Fee")
            cmbFeeName.Items.Clear()
            For s As Integer = 0 To t.Rows.Count - 1
                cmbFeeName.Items.Add(Convert.ToString(t.Rows(s).Item(0)))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each selection reloads both the term and class header fields and the fee grid.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        GetClassTermCordinator()
        GetTermFeeDetails()
    End Sub

    ''' <summary>
    ''' Fills a new DataSet through myDataAdapter rather than the shared v11DataSet, so later Reset
    ''' calls in other methods don't empty the table the grid is showing.
    ''' </summary>
    Private Sub GetTermFeeDetails()
        Dim ds As DataSet
        Dim dt As DataTable
        Try
            ds = New DataSet
            myDataAdapter.SelectCommand.Parameters.Clear()
            ' The column order matters: cmdRemove_Click and cmdUpdate_Click read the id from cell
            ' 0, and dgviewer_CellClick reads cells 1, 2, 3 and 5. Reordering this SELECT would
            ' break them.
            myDataAdapter.SelectCommand.CommandText = "SELECT fTermFeeID as [Fee ID], fFeeName as [Fee Name], fAddToFees as [Part of Total Fees], fStudents as [Students],fUserID as [User ID],fAmount as [Fee Amount]  FROM tbTermFees WHERE fTermCode = @TermCode"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Trim(cmbTermCode.Text))
            myDataAdapter.Fill(ds, "Term Fees Table")
            dt = ds.Tables("Term Fees Table")
            ' Mono's grid keeps the old row position for the new list, which may no longer have that row.
            BS.Position = 0
            BS.DataSource = dt
            dgviewer.DataSource = BS
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Fee Details")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the fields in order and stops at the first failure. The amount only has to pass
    ''' IsNumeric; for example, "1500.50" passes and "" fails.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If cmbTermCode.Text = "" Then
            MsgBox("Insufficient information for fee entry.", MsgBoxStyle.Exclamation, "Term Code")
            Exit Sub
        ElseIf Trim(cmbFeeName.Text) = "" Then
            MsgBox("Insufficient information for fee entry.", MsgBoxStyle.Exclamation, "Fee Name")
            Exit Sub
        ElseIf IsNumeric(txtAmount.Text) = False Then
            MsgBox("Please enter the amount of the fee.", MsgBoxStyle.Exclamation, "Fee Amount")
            Exit Sub
        End If
        ' The attempt is logged before the privilege check, so refused attempts are recorded too.
        LogUserActivityInMonitor("Adding fee to a class term")
        GetUserPriv()
        If f_acct_manage <> "Yes" Then
            MsgBox("You have no 'manage accounts' privilege to add fees to class terms. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            ' The names are for readability only; OLE DB binds by position, so the parameters
            ' below must be added in the same order as the VALUES list.
            Dim sql As String = "INSERT INTO tbTermFees(fFeeName,fTermCode,fStudents,fAddToFees,fAmount,fUserID,fCreatedDate) VALUES(@FeeName, @TermCode, @Students, @AddToFees, @Amount, @UserID, @Date)"
            v11Command = New OleDb.OleDbCommand(sql, v11Connection)
            v11Command.Parameters.AddWithValue("@FeeName", Trim(cmbFeeName.Text))
            v11Command.Parameters.AddWithValue("@TermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@Students", cmbStudents.Text)
            ' Stored as the text "Yes" or "No". dgviewer_CellClick compares against "Yes" when it
            ' reads the row back.
            v11Command.Parameters.AddWithValue("@AddToFees", If(chkAddToFees.Checked, "Yes", "No"))
            v11Command.Parameters.AddWithValue("@Amount", CDbl(txtAmount.Text))
            ' Stores "" when fappuserid is Nothing.
            v11Command.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
            v11Command.Parameters.AddWithValue("@Date", GetCurrentServerDateTime().Value)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            LogFee(Trim(cmbFeeName.Text) & " added to list of fees for " & cmbTermCode.Text)
            GetTermFeeDetails()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Add Term Fee")
        End Try
    End Sub

    ''' <summary>
    ''' Writes to tbLog only when logging is on, using the term code shown in the combo as the
    ''' record id. It opens and closes v11Connection itself, so the caller's connection must already
    ''' be closed.
    ''' </summary>
    Private Sub LogFee(ByVal activity As String)
        If floggingstatus = "Yes" Then
            v11DataAdapter.InsertCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID, @RecordID, @Activity, @Time, @Date)"
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", Trim(cmbTermCode.Text))
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", activity)
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime().Value))
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime().Value))
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the fee on the grid's current row, identified by the Fee ID in column 0. Val turns
    ''' the text into a number; for example, "12" gives 12.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        If dgviewer.CurrentCell Is Nothing Then Exit Sub
        Dim id As String = Convert.ToString(dgviewer.Item(0, dgviewer.CurrentCell.RowIndex).Value)
        GetUserPriv()
        If f_acct_manage <> "Yes" Then
            MsgBox("You have no 'manage accounts' privilege to delete fees. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            myDataAdapter.DeleteCommand.Parameters.Clear()
            myDataAdapter.DeleteCommand.CommandText = "DELETE * FROM tbTermFees where fTermFeeID=@ID"
            myDataAdapter.DeleteCommand.Parameters.AddWithValue("@ID", Val(id))
            ' This uses myConnection rather than v11Connection, and the catch below closes it
            ' after a failure.
            myConnection.Open()
            myDataAdapter.DeleteCommand.ExecuteNonQuery()
            myConnection.Close()
            ' Then the grid is reloaded so the removed fee disappears from the list.
            LogFee(id & " Term fee removed successfully")
            GetTermFeeDetails()
        Catch ex As Exception
            If myConnection.State = ConnectionState.Open Then myConnection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Delete term fee")
        End Try
    End Sub

    ''' <summary>
    ''' Changes only the amount of the current row's fee. Edits to the name, students scope or
    ''' part-of-total box are not saved by this update.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If dgviewer.CurrentCell Is Nothing Then Exit Sub
        Dim id As String = Convert.ToString(dgviewer.Item(0, dgviewer.CurrentCell.RowIndex).Value)
        If IsNumeric(txtAmount.Text) = False Then
            MsgBox("Please enter the amount of the fee.", MsgBoxStyle.Exclamation, "Fee Amount")
            Exit Sub
        End If
        GetUserPriv()
        If f_acct_manage <> "Yes" Then
            MsgBox("You have no 'manage accounts' privilege to change fees. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            ' The parameters bind in order: the amount first, then the id.
            v11Command = New OleDb.OleDbCommand("UPDATE tbTermFees SET fAmount = @Amount where fTermFeeID=@ID", v11Connection)
            v11Command.Parameters.AddWithValue("@Amount", CDbl(txtAmount.Text))
            v11Command.Parameters.AddWithValue("@ID", Val(id))
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            LogFee(id & " Term fee amount updated")
            GetTermFeeDetails()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Amount")
        End Try
    End Sub

    ''' <summary>Shows the chosen fee in the entry fields.</summary>
    Private Sub dgviewer_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgviewer.CellClick
        ' Clicks on the header row (index -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        cmbFeeName.Text = Convert.ToString(dgviewer.Item(1, e.RowIndex).Value)
        ' The box is ticked only for the exact text "Yes".
        chkAddToFees.Checked = (Convert.ToString(dgviewer.Item(2, e.RowIndex).Value) = "Yes")
        cmbStudents.Text = Convert.ToString(dgviewer.Item(3, e.RowIndex).Value)
        ' Column 5 is the amount. Column 4, the user id, is not copied into the entry fields.
        txtAmount.Text = Convert.ToString(dgviewer.Item(5, e.RowIndex).Value)
    End Sub

End Class
