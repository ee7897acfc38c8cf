' Adds, removes and shows timetable entries of a class term, and copies one term's whole timetable
' into another term. The add, remove and copy handlers each check f_manage_term, run SQL text on
' myConnection through myDataAdapter, and write a tbLog row through v11DataAdapter on
' v11Connection when floggingstatus is "Yes". Add and remove then reload the grid with
' GetTermTimeTableDetails. Each entry ID is a term code followed by the first free number from 1
' to 1000. GenerateTermTimeTableID finds it for one entry and NextFreeTimeTableID for a copy.
' Picker buttons exchange their choice through the shared lov_ fields, and choosing a subject
' fills the teacher fields through GetTeacher.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Partial Public Class frmTermTimeTable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one entry for the term in cmbTermCode from the edit fields. The checks run in a fixed
    ''' order: day, order, time period, subject. The first empty field stops the add and its name
    ''' becomes the message title. The activity monitor is updated before the privilege check, so a
    ''' refused user is still recorded as adding.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click

        If cmbDay.Text = "" Then
            MsgBox("Insufficient information for time table entry.", MsgBoxStyle.Exclamation, "Day")
            Exit Sub
        End If

        If cmbOrder.Text = "" Then
            MsgBox("Insufficient information for time table entry.", MsgBoxStyle.Exclamation, "Order")
            Exit Sub
        End If
        If cmbTimePeriod.Text = "" Then
            MsgBox("Insufficient information for time table entry.", MsgBoxStyle.Exclamation, "Time Period")
            Exit Sub
        End If

        If cmbS_1.Text = "" Then
            MsgBox("Insufficient information for time table entry.", MsgBoxStyle.Exclamation, "Select Subject")
            Exit Sub
        End If

        LogUserActivityInMonitor("Adding time table details to a class term")
        '****BEGIN-VALIDATING USER PRIVILEGES****'
        GetUserPriv()
        ' The flag must equal exactly "Yes"; any other value, empty included, refuses the add.
        If f_manage_term <> "Yes" Then
            MsgBox("You have no privilege to add time table details to class terms. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            If cmbTermCode.Text = "" Then
                MsgBox("Please select the class term for it's time table managment.", MsgBoxStyle.Exclamation, "Select Term")
                cmdLookupTerm.Focus()
                Exit Sub
            End If

            Dim tt_no As String

            ' The ID is built from the same cmbTermCode text that the insert stores as fTermCode,
            ' so the number is free within that term's prefix.
            tt_no = GenerateTermTimeTableID()
            ' Single quotes in every value are doubled, so a name like O'Brien is stored as typed.
            ' The column sequence fNo to fTeacherID matches the positions 0 to 9 that
            ' GetCurrentTimeTableItem and ImportTimeTableStructure read back.
            myDataAdapter.InsertCommand.CommandText = "INSERT INTO tbClassTermTimeTable(fNo,fTermCode,fDay,fOrder,fTimePeriod,fSubjID,fSubjName,fTeacherType,fTeacherName,fTeacherID)" & "VALUES('" & Replace(tt_no, "'", "''") & "', '" & Replace(cmbTermCode.Text, "'", "''") & "' , '" & Replace(cmbDay.Text, "'", "''") & "' , '" & Replace(cmbOrder.Text, "'", "''") & "' , '" & Replace(cmbTimePeriod.Text, "'", "''") & "' , '" & Replace(cmbS_1.Text, "'", "''") & "' , '" & Replace(txtS_1.Text, "'", "''") & "' , '" & Replace(cmbTeacherType.Text, "'", "''") & "' , '" & Replace(cmbClassMaster.Text, "'", "''") & "' , '" & Replace(txtClassTeacherID.Text, "'", "''") & "') "
            myConnection.Open()
            myDataAdapter.InsertCommand.ExecuteNonQuery()
            myConnection.Close()

            If floggingstatus = "Yes" Then


                Dim logmessage As String
                logmessage = tt_no & " added to list of time table for " & cmbTermCode.Text

                ' frecordid gets the term code, and the new entry ID appears only inside the
                ' message text. Time and date each come from their own GetCurrentServerDateTime
                ' call.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & "VALUES('" & Replace(fappuserid, "'", "''") & "' , '" & Replace(Trim(cmbTermCode.Text), "'", "''") & "' , '" & Replace(logmessage, "'", "''") & "' ,  '" & GetCurrentServerDateTime() & "' ,  '" & GetCurrentServerDateTime() & "' )"
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()

            End If
            '****UPDATE LIST-VIEW****'
            GetTermTimeTableDetails()

            ' Val reads the leading number, so "3" becomes 4 and non-numeric text becomes 1, ready
            ' for the next slot of the same day.
            cmbOrder.Text = Val(cmbOrder.Text) + 1


        Catch myerror As Exception
            ' Closing whichever shared connection is still open lets the next handler's Open
            ' succeed, since opening an already open OleDbConnection throws.
            If myConnection.State = ConnectionState.Open Then
                myConnection.Close()
            End If
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Add Time Table details")
        End Try

    End Sub
    ''' <summary>
    ''' Writes the activity text into the current user's tbUserMonitor row. The Finally closes
    ''' v11Connection even when the update fails, and that exception still reaches the caller.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity ='" & Replace(activity, "'", "''") & "' WHERE fUserID = '" & Replace(fappuserid, "'", "''") & "'"
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Tries the term code followed by 1, 2, … up to 1000, one query per number, and returns the
    ''' first that has no fNo row. For term "T1" with "T11" and "T12" stored, it checks T11 and T12
    ''' and returns T13. If all 1000 are taken, mmyid keeps its initial empty string. A new DataSet
    ''' per attempt keeps Tables(0) to that query's result.
    ''' </summary>
    Function GenerateTermTimeTableID() As String
        Dim max_terms As Integer = 1000
        Dim mmyid As String = ""

        For i = 1 To max_terms Step 1
            Dim tempid As New DataSet
            Dim mydata As DataTable

            myDataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbClassTermTimeTable WHERE fNo = '" & Replace(cmbTermCode.Text, "'", "''") & "" & i & "'"
            myDataAdapter.Fill(tempid)
            mydata = tempid.Tables(0)
            If mydata.Rows.Count = 0 Then
                mmyid = cmbTermCode.Text & "" & i
                Exit For
            End If

        Next
        Return mmyid
    End Function
    Private Sub cmdAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmdAdd.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdTp.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the entry whose ID is in column 0 of the grid's current row. A negative
    ''' CurrentRowIndex means no row is current, and nothing happens. The ID is read before the
    ''' privilege check, but nothing is written until the check passes.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Dim x, y As Integer
        Dim z As String


        y = dgviewer.CurrentRowIndex
        If y < 0 Then Exit Sub
        z = dgviewer.Item(y, 0)

        '****BEGIN-VALIDATING USER PRIVILEGES****'
        GetUserPriv()
        If f_manage_term <> "Yes" Then
            MsgBox("You have no privilege to delete term time table entries. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try

            Dim myrecord As DataTable
            Dim mystudbase As New DataSet

            myDataAdapter.SelectCommand.CommandText = "SELECT * FROM tbClassTermTimeTable where fNo='" & Replace(z, "'", "''") & "'"
            myDataAdapter.Fill(mystudbase)

            myrecord = mystudbase.Tables(0)
            x = myrecord.Rows.Count

            ' Exit Try jumps past End Try, so an ID no longer stored skips the delete, the log,
            ' the refresh and the order change.
            If x = 0 Then
                MsgBox("There is no time table entry with ID: " & z & ".", MsgBoxStyle.Exclamation, "Time table entry is Invalid")
                Exit Try
            End If

            myDataAdapter.DeleteCommand.CommandText = "DELETE * FROM tbClassTermTimeTable where fNo='" & Replace(z, "'", "''") & "'"
            myConnection.Open()
            myDataAdapter.DeleteCommand.ExecuteNonQuery()
            myConnection.Close()

            If floggingstatus = "Yes" Then


                Dim logmessage As String
                logmessage = z & " " & "Time Table entry removed successfully"

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & "VALUES('" & Replace(fappuserid, "'", "''") & "' , '" & Replace(z, "'", "''") & "' , '" & Replace(logmessage, "'", "''") & "' ,  '" & GetCurrentServerDateTime() & "' ,  '" & GetCurrentServerDateTime() & "' )"
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()

            End If
            ' The grid is reloaded before the confirmation, so it already lacks the row when the
            ' message appears.
            GetTermTimeTableDetails()

            MsgBox(z & " time table entry deleted successfully.", MsgBoxStyle.Information, "Deleted")
            ' Moves the order box back one slot: "4" becomes 3, and empty text becomes -1.
            cmbOrder.Text = Val(cmbOrder.Text) - 1

        Catch myerror As Exception

            If myConnection.State = ConnectionState.Open Then
                myConnection.Close()
            End If
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If

            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Delete time table entry")

        End Try
    End Sub

    ''' <summary>
    ''' The copy panel is visible only while this box is checked; cmdAddCurrentStructure_Click
    ''' unchecks it after a copy the user chooses to open.
    ''' </summary>
    Private Sub chkDuplicate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDuplicate.CheckedChanged
        If chkDuplicate.Checked = True Then
            panel_DuplicateTerm.Visible = True
        Else
            panel_DuplicateTerm.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Picks the target term for a copy. f_acct_view is read as it stands, without a GetUserPriv
    ''' call first. The lov_ fields are set before the picker opens, and lov_ID is used only after
    ''' OK, so Cancel leaves cmbTCD unchanged. A term already in the list is not added twice.
    ''' </summary>
    Private Sub cmdDup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDup.Click
        '****BEGIN-VALIDATING USER PRIVILEGES****'

        If f_acct_view <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"

        Dim lovform As New me_LOV
        If lovform.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbTCD.Items.Contains(lov_ID) Then
            'Do Nothing
        Else
            cmbTCD.Items.Add(lov_ID)
        End If
        cmbTCD.Text = lov_ID


    End Sub

    ''' <summary>
    ''' Copies every entry of the given term into the term in cmbTCD, keeping day, order, period,
    ''' subject and teacher values under new IDs. All IDs are made first, then all rows are read
    ''' into arrays, then all inserts run on one open connection. Errors close myConnection and go
    ''' back to the caller.
    ''' </summary>
    Private Sub ImportTimeTableStructure(ByVal mytermcode As String)
        Try

            Dim mytable As DataTable
            Dim mystudbase As New DataSet

            myDataAdapter.SelectCommand.CommandText = "SELECT *  FROM tbClassTermTimeTable WHERE fTermCode = '" & Replace(mytermcode, "'", "''") & "'"
            myDataAdapter.Fill(mystudbase)
            mytable = mystudbase.Tables(0)

            Dim max_num As Integer = mytable.Rows.Count
            ' A VB array bound is the top index, so max_num - 1 gives max_num slots. Zero source
            ' rows give bound -1, an empty array, so the loops below do nothing and no row is
            ' inserted.
            Dim newIDs(max_num - 1) As String
            Dim x As Integer = 0

            ' Slots not yet filled are Nothing and never match a candidate. For target "T2" with
            ' "T21" stored and three source rows, this yields T22, T23 and T24.
            While x <= max_num - 1
                ' Each new ID is the target term's code followed by the first number that no
                ' stored entry and no ID made before it in this copy has.
                newIDs(x) = NextFreeTimeTableID(cmbTCD.Text, newIDs)
                x += 1
            End While

            Dim xdays(max_num - 1) As String
            Dim xorders(max_num - 1) As Integer
            Dim xSIDs(max_num - 1) As String
            Dim xS_1(max_num - 1) As String
            Dim xteachertypes(max_num - 1) As String
            Dim xteacherss(max_num - 1) As String
            Dim xtimeperiods(max_num - 1) As String
            Dim xteacherids(max_num - 1) As String

            ' Columns 2 to 9 are read by position and written in the same order as fDay to
            ' fTeacherID. So column 4 goes to fTimePeriod, 5 to fSubjID and 6 to fSubjName,
            ' whatever the array names.
            Dim i As Integer = 0
            While i <= max_num - 1
                xdays(i) = Convert.ToString(mytable.Rows(i)(2))
                ' Convert.ToInt16 throws on a null order or a value above 32767, which ends the
                ' copy before any insert runs.
                xorders(i) = Convert.ToInt16(mytable.Rows(i)(3))
                xSIDs(i) = Convert.ToString(mytable.Rows(i)(4))
                xS_1(i) = Convert.ToString(mytable.Rows(i)(5))
                xtimeperiods(i) = Convert.ToString(mytable.Rows(i)(6))
                xteachertypes(i) = Convert.ToString(mytable.Rows(i)(7))
                xteacherss(i) = Convert.ToString(mytable.Rows(i)(8))
                xteacherids(i) = Convert.ToString(mytable.Rows(i)(9))
                i += 1
            End While

            ' Each insert is its own command, so rows inserted before a failing one stay in the
            ' target term.
            myConnection.Open()
            Dim j As Integer = 0

            While j <= max_num - 1
                myDataAdapter.InsertCommand.CommandText = "INSERT INTO tbClassTermTimeTable(fNo,fTermCode  ,fDay ,fOrder  ,fTimePeriod ,fSubjID  ,fSubjName , fTeacherType ,fTeacherName , fTeacherID )" & "VALUES('" & Replace(newIDs(j), "'", "''") & "' , '" & Replace(cmbTCD.Text, "'", "''") & "', '" & Replace(xdays(j), "'", "''") & "', '" & xorders(j) & "', '" & Replace(xSIDs(j), "'", "''") & "', '" & Replace(xS_1(j), "'", "''") & "', '" & Replace(xtimeperiods(j), "'", "''") & "', '" & Replace(xteachertypes(j), "'", "''") & "', '" & Replace(xteacherss(j), "'", "''") & "',  '" & Replace(xteacherids(j), "'", "''") & "')"
                myDataAdapter.InsertCommand.ExecuteNonQuery()
                j += 1
            End While

            myConnection.Close()


        Catch myerror As Exception
            If myConnection.State = ConnectionState.Open Then myConnection.Close()
            ' A bare Throw passes on the same exception with its stack, and
            ' cmdAddCurrentStructure_Click shows its message.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Returns prefix followed by the lowest number from 1 to 1000 that is neither in taken nor
    ''' stored as fNo, or an empty string if none is. The numbers in taken are skipped without a
    ''' query. Parameters are cleared before and after the fill because SelectCommand is shared, and
    ''' the other queries here build their text without parameters.
    ''' </summary>
    Private Function NextFreeTimeTableID(ByVal prefix As String, ByVal taken() As String) As String
        For i As Integer = 1 To 1000
            Dim cand As String = prefix & i
            If Array.IndexOf(taken, cand) < 0 Then
                Dim ds As New DataSet
                myDataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbClassTermTimeTable WHERE fNo = ?"
                myDataAdapter.SelectCommand.Parameters.Clear()
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@No", cand)
                myDataAdapter.Fill(ds)
                myDataAdapter.SelectCommand.Parameters.Clear()
                If ds.Tables(0).Rows.Count = 0 Then Return cand
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Copies the timetable of the term shown in cmbTermCode into the term chosen in cmbTCD. The
    ''' target must be set and must differ from the source. The monitor records the activity before
    ''' the privilege check.
    ''' </summary>
    Private Sub cmdAddCurrentStructure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddCurrentStructure.Click

        If cmbTCD.Text = "" Then
            MsgBox("Insufficient information for time table import.", MsgBoxStyle.Exclamation, "Import Time Table Structure")
            Exit Sub
        End If

        If cmbTCD.Text = cmbTermCode.Text Then
            MsgBox("It is not allowed to import time table structure from the same Term.", MsgBoxStyle.Exclamation, "Import Time Table Structure")
            Exit Sub
        End If

        Dim mynewimport As String
        LogUserActivityInMonitor("Importing time table structure from " & cmbTermCode.Text & " to " & cmbTCD.Text)
        '****BEGIN-VALIDATING USER PRIVILEGES****'
        GetUserPriv()
        If f_manage_term <> "Yes" Then
            MsgBox("You have no privilege to import time table structures. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            ' ImportTimeTableStructure passes its errors on, so a failed copy is shown below and
            ' is neither logged nor reported as imported.
            ImportTimeTableStructure(cmbTermCode.Text)

            If floggingstatus = "Yes" Then
                mynewimport = cmbTCD.Text & " imported time table structure from " & cmbTermCode.Text
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & "VALUES('" & Replace(fappuserid, "'", "''") & "' , '" & Replace(cmbTCD.Text, "'", "''") & "' , '" & Replace(mynewimport, "'", "''") & "' ,  '" & GetCurrentServerDateTime() & "' ,  '" & GetCurrentServerDateTime() & "' )"
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()

            End If
            MsgBox("Time Table Structure was successful imported.", MsgBoxStyle.Information, "Time Table Structure")
            ' Yes switches the form to the target term. Unchecking the box hides the copy panel
            ' through chkDuplicate_CheckedChanged.
            If MsgBox("Do you want to open the newly imported Time Table structure?", MsgBoxStyle.YesNo, "Imported Time Table Structure") = MsgBoxResult.Yes Then
                cmbTermCode.Text = cmbTCD.Text
                chkDuplicate.Checked = False
            End If

        Catch myerror As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Import Time Table Structure")
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a subject, with lov_add True here. The code and name go into the boxes,
    ''' then GetTeacher fills the teacher for the current term.
    ''' </summary>
    Private Sub cmdLookupS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS_1.Click
        lov_type = "Subject"
        lov_Table = "tbSubject"
        lov_add = True

        Dim lovform As New me_LOV
        If lovform.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbS_1.Items.Contains(lov_ID) Then
            'Do Nothing
        Else
            cmbS_1.Items.Add(lov_ID)
        End If
        cmbS_1.Text = lov_ID
        txtS_1.Text = lov_Name

        GetTeacher(lov_ID, cmbTermCode.Text)

    End Sub
    ''' <summary>
    ''' Fills the teacher fields for a subject in a term. Exactly one tbSubjectTeacher row makes
    ''' that employee the subject teacher. Zero or several rows switch to the class teacher, found
    ''' through the term's fClassCode in tbTerm and that class's master in tbClass. The fields stay
    ''' empty unless the tbClass query returns exactly one row.
    ''' </summary>
    Private Sub GetTeacher(ByVal id As String, ByVal term_code As String)
        Try
            Dim mydata As DataTable
            Dim mystudbase As New DataSet
            myDataAdapter.SelectCommand.CommandText = "SELECT fEmpID,fEmpName FROM tbSubjectTeacher WHERE fSubjectCode= '" & Replace(id, "'", "''") & "' and fTermCode='" & Replace(term_code, "'", "''") & "'"
            myDataAdapter.Fill(mystudbase)
            mydata = mystudbase.Tables(0)
            If mydata.Rows.Count = 1 Then
                txtClassTeacherID.Text = mydata.Rows(0)(0)
                cmbClassMaster.Text = mydata.Rows(0)(1)
                cmbTeacherType.Text = "Subject Teacher"
            Else
                txtClassTeacherID.Text = ""
                cmbClassMaster.Text = ""
                cmbTeacherType.Text = "Class Teacher"

                ' Reset drops earlier tables, so Tables(0) holds this query's rows instead of rows
                ' merged into a previous table.
                v11DataSet.Reset()
                v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM tbTerm WHERE fTermCode= '" & Replace(term_code, "'", "''") & "'"
                v11DataAdapter.Fill(v11DataSet)
                Dim myClassterm As DataTable = v11DataSet.Tables(0)
                Dim myid As String = ""
                If myClassterm.Rows.Count = 1 Then
                    myid = myClassterm.Rows(0)(0)
                Else
                    myid = ""
                End If

                v11DataSet.Reset()
                v11DataAdapter.SelectCommand.CommandText = "SELECT fClassMasterID,fClassMaster FROM tbClass WHERE fClassCode= '" & Replace(myid, "'", "''") & "'"
                v11DataAdapter.Fill(v11DataSet)
                Dim [myClass] As DataTable = v11DataSet.Tables(0)
                Dim myname As String = ""

                If [myClass].Rows.Count = 1 Then
                    txtClassTeacherID.Text = [myClass].Rows(0)(0)
                    cmbClassMaster.Text = [myClass].Rows(0)(1)
                Else
                    txtClassTeacherID.Text = ""
                    cmbClassMaster.Text = ""
                End If

            End If

        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Get Teacher")
        End Try
    End Sub

    Private Sub cmbTeacherType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTeacherType.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Finds the employee ID by exact name. Two employees with the same name return two rows and
    ''' clear the ID, just as no match does.
    ''' </summary>
    Private Sub cmbClassMaster_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbClassMaster.SelectedIndexChanged
        Try
            Dim mypass As DataTable
            Dim mydata As New DataSet

            myDataAdapter.SelectCommand.CommandText = "SELECT fEmpID FROM tbEmployee WHERE fName= '" & Replace(cmbClassMaster.Text, "'", "''") & "'"
            myDataAdapter.Fill(mydata)
            mypass = mydata.Tables(0)
            If mypass.Rows.Count = 1 Then
                txtClassTeacherID.Text = mypass.Rows(0)(0)
            Else
                txtClassTeacherID.Text = ""
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Class Teacher")
        End Try
    End Sub

    ''' <summary>
    ''' Picks an employee from the list, putting the ID in txtClassTeacherID and the name in
    ''' cmbClassMaster. The name is added to the list only once.
    ''' </summary>
    Private Sub cmdUserLov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserLov.Click
        '****BEGIN-VALIDATING USER PRIVILEGES****'
        GetUserPriv()
        lov_add = False
        lov_type = "Employees"
        lov_Table = "tbEmployee"

        Dim lovform As New me_LOV
        If lovform.ShowDialog() <> DialogResult.OK Then Exit Sub


        txtClassTeacherID.Text = lov_ID
        If cmbClassMaster.Items.Contains(lov_Name) Then
            'Do Nothing
        Else
            cmbClassMaster.Items.Add(lov_Name)
        End If
        cmbClassMaster.Text = lov_Name


    End Sub

    ''' <summary>
    ''' Shows the entry of the grid's current row: the column 0 ID goes to txtID and its fields are
    ''' loaded. change_value_order_to_1 is reset on every cell change.
    ''' </summary>
    Private Sub dgviewer_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgviewer.CurrentCellChanged
        change_value_order_to_1 = False
        Try
            Dim x, y As Integer
            Dim z As String
            z = ""

            y = dgviewer.CurrentRowIndex
            x = 0
            z = dgviewer.Item(y, x)

            txtID.Text = z
            GetCurrentTimeTableItem(txtID.Text)


        Catch myerror As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Data Cell Change")
        End Try
    End Sub
    ''' <summary>
    ''' Loads one entry by ID into the edit fields by column position: 2 day, 3 order, 4 time
    ''' period, 5 subject code, 6 subject name, 7 teacher type, 8 teacher name, 9 teacher ID. Unless
    ''' exactly one row matches, every field is cleared. A null column cannot convert to Text and
    ''' ends in the Catch message.
    ''' </summary>
    Private Sub GetCurrentTimeTableItem(ByVal id As String)
        Try
            Dim ttable As DataTable
            Dim mydata As New DataSet

            myDataAdapter.SelectCommand.CommandText = "SELECT * FROM tbClassTermTimeTable WHERE fNo= '" & Replace(id, "'", "''") & "'"
            myDataAdapter.Fill(mydata)
            ttable = mydata.Tables(0)
            If ttable.Rows.Count = 1 Then
                cmbDay.Text = ttable.Rows(0)(2)
                cmbOrder.Text = ttable.Rows(0)(3)
                cmbTimePeriod.Text = ttable.Rows(0)(4)
                cmbS_1.Text = ttable.Rows(0)(5)
                txtS_1.Text = ttable.Rows(0)(6)
                cmbTeacherType.Text = ttable.Rows(0)(7)
                cmbClassMaster.Text = ttable.Rows(0)(8)
                txtClassTeacherID.Text = ttable.Rows(0)(9)
            Else
                cmbDay.Text = ""
                cmbOrder.Text = ""
                cmbTimePeriod.Text = ""
                cmbS_1.Text = ""
                txtS_1.Text = ""
                cmbTeacherType.Text = ""
                cmbClassMaster.Text = ""
                txtClassTeacherID.Text = ""
            End If

        Catch myerror As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Get Time Table Item")

        End Try
    End Sub

    ''' <summary>
    ''' Six fixed names (Break, Assembly, Lunch, Worship, Library and PE) skip the database. Their
    ''' own text becomes the subject name and the teacher type and name are cleared, so "Lunch"
    ''' gives txtS_1 "Lunch". Any other text is looked up as a tbSubject fNo. Exactly one match
    ''' gives the name, otherwise it is cleared, and then GetTeacher fills the teacher for the
    ''' current term.
    ''' </summary>
    Private Sub cmbS1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbS_1.SelectedIndexChanged

        Try
            If cmbS_1.Text = "Break" Or cmbS_1.Text = "Assembly" Or cmbS_1.Text = "Lunch" Or cmbS_1.Text = "Worship" Or cmbS_1.Text = "Library" Or cmbS_1.Text = "PE" Then
                txtS_1.Text = cmbS_1.Text
                cmbTeacherType.Text = ""
                cmbClassMaster.Text = ""
            Else


                Dim mypass As DataTable
                Dim mydata As New DataSet

                myDataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbSubject WHERE fNo= '" & Replace(cmbS_1.Text, "'", "''") & "'"
                myDataAdapter.Fill(mydata)
                mypass = mydata.Tables(0)
                If mypass.Rows.Count = 1 Then
                    txtS_1.Text = mypass.Rows(0)(0)
                Else
                    txtS_1.Text = ""
                End If
                GetTeacher(cmbS_1.Text, cmbTermCode.Text)

            End If
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Find Subject Name")
        End Try
    End Sub

End Class
