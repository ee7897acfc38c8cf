Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmAdministration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the update for the record type of the shown tab. It refreshes the privileges, checks
    ''' that exactly one record has the typed ID, and then validates and checks the privilege for
    ''' that type. Each branch only builds the command text and its values, and the shared block
    ''' after the If runs it. After the row is written it stores the picture, records the activity
    ''' in the monitor and, when logging is on, adds a tbLog row.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        ' Privileges are read again from the database on every update, so the checks below use the
        ' group's current rights rather than values kept from an earlier call.
        Call GetUserPriv()
        locks = 0
        [lock] = False
        Try
            Dim dt As DataTable
            Dim schoolcode As String = ""
            Dim s As Integer
            Dim m As Integer
            ' Reset drops the tables of earlier queries, so Tables(0) below holds this lookup
            ' only.
            v11DataSet.Reset()

            ' The table and key column come from the fields that TabControl1_SelectedIndexChanged
            ' sets, so the lookup follows the tab on screen. Only the key value is bound as a
            ' parameter.
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & Me.tabTable & " WHERE " & Me.tabID & " = ?"
            SetCommandParameters(v11DataAdapter.SelectCommand, Trim(Me.tabIDTextBox.Text))
            v11DataAdapter.Fill(v11DataSet)
            ' Cleared after the fill so the next user of the shared SelectCommand does not inherit
            ' this value.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            dt = v11DataSet.Tables(0)

            ' Zero matches, or more than one, stops here, so this handler only changes an existing
            ' record and never creates one.
            If dt.Rows.Count <> 1 Then
                MsgBox("There is no " & adminType & " with ID: " & Trim(Me.tabIDTextBox.Text) & ".", MsgBoxStyle.Exclamation, "Request ignored")
                Exit Sub
            End If

            If adminType = "School" Then

                ' An empty email is accepted; only a non-empty one must pass isEmailField.
                If Trim(Me.txtEmail.Text) <> "" Then
                    If isEmailField(Trim(Me.txtEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        Me.txtEmail.Focus()
                        Exit Sub
                    End If
                End If

                ' schoolcode holds the ID of whichever record type is updated and is written later
                ' as frecordid in tbLog.
                schoolcode = Trim(Me.txtSchoolCode.Text)
                ' The privilege must be exactly "Yes"; any other text, including an empty value
                ' left when no group row matched, refuses the update.
                If f_manage_school <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
                ' OleDb binds ? markers by position, so the 15 values passed below must stay in
                ' the order of the 15 markers, ending with the school number. The server time and
                ' the founding date are written into the text as strings instead.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & tabTable & _
                          " SET fSchoolName=?, fLocation=?" & _
                          ", fPostalAddress=?, fContactName=?" & _
                          ", fTelephone=?, fUserID=?" & _
                          ", fCreatedDate='" & GetCurrentServerDateTime() & "', fCreatedTime='" & GetCurrentServerDateTime() & "', fFax=?" & _
                          ", fMission=?, fMotto=?, fVision=?" & _
                          ", fSchoolTypeNumber=?, fAcademicYearFounded=?" & _
                          ", fDateFounded='" & Me.dateDateFounded.Value & _
                          "', fNote=?, fEmail=?" & _
                          " WHERE fSchoolNumber= ?"
                ' fappuserid fills fUserID, so the row records the user who last saved it.
                SetCommandParameters(v11DataAdapter.UpdateCommand, Trim(Me.txtSchoolName.Text), Trim(Me.txtSchoolLocation.Text), Trim(Me.txtSchoolPostal.Text), Trim(Me.txtContactName.Text), _
                          Trim(Me.txtTelephone.Text), fappuserid, Trim(Me.txtSchoolFax.Text), Trim(Me.txtMission.Text), Trim(Me.txtMotto.Text), Trim(Me.txtVision.Text), _
                          Trim(Me.cmbSchoolType.Text), Trim(Me.cmbFirstAcaYear.Text), Trim(Me.txtSchoolNote.Text), Trim(Me.txtEmail.Text), Trim(Me.txtSchoolCode.Text))

            ElseIf adminType = "Class" Then

                If Trim(Me.txtClassEmail.Text) <> "" Then
                    If isEmailField(Trim(Me.txtClassEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        Me.txtClassEmail.Focus()
                        Exit Sub
                    End If
                End If

                schoolcode = Trim(Me.txtClassCode.Text)
                If f_manage_class <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
                ' s is the code length, so the name test below compares the first s + 1
                ' characters.
                s = Trim(Me.txtClassCode.Text).Length
                ' A name already starting with the code and an underscore is kept. Otherwise it is
                ' rebuilt from the code, class and year. The Length test runs first (AndAlso) so
                ' Substring is never asked for more characters than the name has. Example: code
                ' "CLC3" with name "CLC3_JSS1_2020" is kept; name "JSS1" becomes "CLC3_" &
                ' cmbClass & "_" & year.
                If Trim(Me.txtClassName.Text).Length > s AndAlso (Trim(Me.txtClassName.Text).Substring(0, s + 1) = Trim(Me.txtClassCode.Text) & "_") Then
                Else
                    Me.txtClassName.Text = Trim(Me.txtClassCode.Text) & "_" & Trim(Me.cmbClass.Text) & "_" & Trim(Me.cmbAcademicYear.Text)
                End If

                ' Counts pass through Val, so blank or non-numeric text becomes 0 and "12 seats"
                ' becomes 12 before being quoted into the text. The 14 ? markers match the 14
                ' values below, with the class code last.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & tabTable & _
" SET fClassName=?" & _
", fAcademicYear=?" & _
", fDefaultSize='" & Val(Me.cmbDefaultSize.Text) & _
"', fDefaultTeachers='" & Val(Me.cmbDefaultNoTeachers.Text) & "', fUserID=?, fCreatedDate='" & GetCurrentServerDateTime() & "', fCreatedTime='" & GetCurrentServerDateTime() & _
"', fNoDoors='" & Val(Me.cmbDoors.Text) & _
"', fNoWindows='" & Val(Me.cmbWindows.Text) & _
"', fNoAirConditioner='" & Val(Me.cmbAirConditioner.Text) & _
"', fNoFans='" & Val(Me.cmbFans.Text) & _
"', fBoardType=?" & _
", fMarkerType=?" & _
", fNoChairs='" & Val(Me.cmbChairs.Text) & _
"', fNoTables='" & Val(Me.cmbTables.Text) & _
"', fNoBookShelf='" & Val(Me.cmbBookShelves.Text) & _
"', fNoLight='" & Val(Me.cmbLights.Text) & _
"', fNoTeacherTable='" & Val(Me.cmbTeacherTables.Text) & _
"', fNoTeacherChair='" & Val(Me.cmbTeacherChairs.Text) & _
"', fFloorType=?" & _
", fWallColour=?" & _
", fNoWallClock='" & Val(Me.cmbWallClocks.Text) & _
"', fNote=?" & _
", fArchive=?" & _
", fClass=?" & _
", fClassTelephone=?" & _
", fClassEmail=?" & _
", fClassMaster=?" & _
           " WHERE fClassCode= ?"
                SetCommandParameters(v11DataAdapter.UpdateCommand, Trim(Me.txtClassName.Text), Trim(Me.cmbAcademicYear.Text), fappuserid, Trim(Me.cmbBoardType.Text), Trim(Me.cmbMarkerType.Text), _
                           Trim(Me.cmbFloorType.Text), Trim(Me.cmbWallColour.Text), Trim(Me.txtClassNote.Text), Trim(Me.cmbArchive.Text), Trim(Me.cmbClass.Text), _
                           Trim(Me.txtClassTelephone.Text), Trim(Me.txtClassEmail.Text), Trim(Me.cmbClassMaster.Text), Trim(Me.txtClassCode.Text))

            ElseIf adminType = "Term" Then

                ' The term's day count is recomputed from the dates before fNoDays reads
                ' cmbTermDays, so a value typed in cmbTermDays is replaced. This runs before the
                ' privilege check.
                Call GetNoTermDays()
                schoolcode = Trim(Me.txtTermCode.Text)
                If f_manage_term <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
                ' Same naming rule as for classes. Example: code "TMC2" with name "First" becomes
                ' "TMC2_" & cmbTerm & "_" & className.
                m = Trim(Me.txtTermCode.Text).Length
                If Trim(Me.txtTermName.Text).Length > m AndAlso (Trim(Me.txtTermName.Text).Substring(0, m + 1) = Trim(Me.txtTermCode.Text) & "_") Then
                Else
                    Me.txtTermName.Text = Trim(Me.txtTermCode.Text) & "_" & Trim(Me.cmbTerm.Text) & "_" & className
                End If

                ' 34 markers in order: name, class code, user, promotion and demotion class, note,
                ' archive, term, the twelve subject names from txtS1 to txtS12, the subject count,
                ' the twelve subject codes from cmbS1 to cmbS12, and the term code for WHERE.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & Me.tabTable & _
                        " SET fTermName=?" & _
                        ", fClassCode=?" & _
                        ", fStartDate='" & Me.dateTermStart.Value & _
                        "', fEndDate='" & Me.dateTermEnd.Value & _
                        "', fNoDays='" & Val(Me.cmbTermDays.Text) & _
                        "', fHolidays='" & Val(Me.cmbHolidays.Text) & _
                        "', fNoWeeks='" & Val(Me.cmbNoWeeks.Text) & _
                        "', fMidTermDate='" & Me.dateMidTermStart.Value & _
                        "', fUserID=?, fCreatedDate='" & GetCurrentServerDateTime() & "', fCreatedTime='" & GetCurrentServerDateTime() & _
                        "', fPromotionClass=?" & _
                        ", fDemotionClass=?" & _
                        ", fNextTermDate='" & Me.dateNextTerm.Value & _
                        "', fNoMidDays='" & Val(Me.cmbMidTermDays.Text) & _
                        "', fNote=?" & _
                        ", fArchive=?" & _
                        ", fTerm=?" & _
                        ", fSubject_1_Name=?" & _
                        ", fSubject_2_Name=?" & _
                        ", fSubject_3_Name=?" & _
                        ", fSubject_4_Name=?" & _
                        ", fSubject_5_Name=?" & _
                        ", fSubject_6_Name=?" & _
                        ", fSubject_7_Name=?" & _
                        ", fSubject_8_Name=?" & _
                        ", fSubject_9_Name=?" & _
                        ", fSubject_10_Name=?" & _
                        ", fSubject_11_Name=?" & _
                        ", fSubject_12_Name=?" & _
                        ", fNoSubjects=?" & _
                       ", fSubject_1=?" & _
                       ", fSubject_2=?" & _
                       ", fSubject_3=?" & _
                       ", fSubject_4=?" & _
                       ", fSubject_5=?" & _
                       ", fSubject_6=?" & _
                       ", fSubject_7=?" & _
                       ", fSubject_8=?" & _
                       ", fSubject_9=?" & _
                       ", fSubject_10=?" & _
                       ", fSubject_11=?" & _
                       ", fSubject_12=?" & _
                       " WHERE fTermCode= ?"
                SetCommandParameters(v11DataAdapter.UpdateCommand, Trim(Me.txtTermName.Text), Trim(Me.cmbClassCode.Text), fappuserid, Me.cmbPromotionClass.Text, Me.cmbDemotionClass.Text, _
                        Trim(Me.txtTermNote.Text), Trim(Me.cmbTermArchive.Text), Trim(Me.cmbTerm.Text), _
                        Trim(Me.txtS1.Text), Trim(Me.txtS2.Text), Trim(Me.txtS3.Text), Trim(Me.txtS4.Text), Trim(Me.txtS5.Text), Trim(Me.txtS6.Text), _
                        Trim(Me.txtS7.Text), Trim(Me.txtS8.Text), Trim(Me.txtS9.Text), Trim(Me.txtS10.Text), Trim(Me.txtS11.Text), Trim(Me.txtS12.Text), Trim(Me.cmbNoSubjects.Text), _
                        Trim(Me.cmbS1.Text), Trim(Me.cmbS2.Text), Trim(Me.cmbS3.Text), Trim(Me.cmbS4.Text), Trim(Me.cmbS5.Text), Trim(Me.cmbS6.Text), _
                        Trim(Me.cmbS7.Text), Trim(Me.cmbS8.Text), Trim(Me.cmbS9.Text), Trim(Me.cmbS10.Text), Trim(Me.cmbS11.Text), Trim(Me.cmbS12.Text), Trim(Me.txtTermCode.Text))

            End If

            ' If ExecuteNonQuery throws, Close and Clear are skipped. The Catch closes the
            ' connection, and SetCommandParameters clears the values on the next use.
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()
            v11DataAdapter.UpdateCommand.Parameters.Clear()

            ' Pictures are written by a separate command after the row update. SavePicture reports
            ' its own failures, so the success message still follows.
            If adminType = "School" Then
                Call SaveSchoolCrest()
            ElseIf adminType = "Class" Then
                Call SaveClassPicture()
            End If

            ' An exception here reaches the Catch below, which shows an error even though the row
            ' is already updated.
            Call LogUserActivityInMonitor("Updates " & adminType)

            MsgBox(adminType & " successfully updated.", MsgBoxStyle.Information, "Update")

            'Logging starts
            If floggingstatus = "Yes" Then   'Logging
                ' The tbLog row is written only when floggingstatus is exactly "Yes". It takes the
                ' user, the record ID kept in schoolcode, and the server time for both ftime and
                ' fdate.
                Dim activity As String = adminType & " updated successfully"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & _
                           "VALUES(? , ? , ? , '" & GetCurrentServerDateTime() & "' , '" & GetCurrentServerDateTime() & "')"
                SetCommandParameters(v11DataAdapter.InsertCommand, fappuserid, schoolcode, activity)
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If

        Catch ex As Exception
            ' Any failure in the lookup, update or logging lands here. Closing a connection left
            ' open keeps the next Open from failing because the connection is already open.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Update " & adminType)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the values behind the ? marks of a command, in their order; the adapter's commands are
    ''' shared, so the old values are cleared first.
    ''' </summary>
    Private Sub SetCommandParameters(ByVal cmd As OleDb.OleDbCommand, ByVal ParamArray values() As String)
        ' The ? markers are matched by position, so the "@p" names only keep each parameter
        ' distinct. If() sends a Nothing value as an empty string.
        cmd.Parameters.Clear()
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), ""))
        Next
    End Sub

    ''' <summary>
    ''' Tries the prefix with 1, 2, … up to 1000 and puts the first unused ID in the tab's ID box.
    ''' Example: with SC1 and SC2 taken, tbSchool gives "SC3". If all 1000 are taken, the box is
    ''' left unchanged with no message. For lov_Table nextid stays empty, so the candidates are
    ''' plain numbers.
    ''' </summary>
    Private Sub GenerateID()
        Try
            Dim n As Integer = 1000
            Dim nextid As String = ""
            Dim dt As DataTable

            For i As Integer = 1 To n
                ' Clear empties the rows but keeps the table, so Tables(0) holds only this
                ' candidate's result and not rows from earlier ones.
                LovDataSet.Clear()
                If tabTable = "tbSchool" Then
                    nextid = "SC"
                    LovDataAdapter.SelectCommand.CommandText = "SELECT fSchoolNumber FROM " & tabTable & " WHERE fSchoolNumber = '" & nextid & i & "'"
                ElseIf tabTable = "tbClass" Then
                    nextid = "CLC"
                    LovDataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM " & tabTable & " WHERE fClassCode = '" & nextid & i & "'"
                ElseIf tabTable = "tbTerm" Then
                    nextid = "TMC"
                    LovDataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM " & tabTable & " WHERE fTermCode = '" & nextid & i & "'"
                Else
                    LovDataAdapter.SelectCommand.CommandText = "SELECT fNo FROM " & lov_Table & " WHERE fNo = '" & nextid & i & "'"
                End If

                LovDataAdapter.Fill(LovDataSet)
                dt = LovDataSet.Tables(0)
                If dt.Rows.Count = 0 Then
                    Me.tabIDTextBox.Text = nextid & i
                    Exit For
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Generate ID")
        End Try
    End Sub

    Private Sub GetNoTermDays()
        Dim noc As Integer = 0
        ' Days from start to end, minus mid-term days, minus holidays, minus (2 × weeks − 1), plus
        ' 2. Example: 1 Jan to 31 Mar of a non-leap year gives 89; with 5 mid-term days, 2
        ' holidays and 12 weeks that is 89 − 5 − 2 − 23 + 2 = 61. The Double result is converted
        ' to Integer.
        noc = DateDiff(DateInterval.Day, Me.dateTermStart.Value, Me.dateTermEnd.Value) - Val(Me.cmbMidTermDays.Text) - Val(cmbHolidays.Text) - (2 * Val(cmbNoWeeks.Text) - 1) + 2
        ' noc is added only when no equal item is already in the list, so repeated clicks do not
        ' stack copies of the same number.
        If Me.cmbTermDays.Items.Contains(noc) = True Then
        Else
            Me.cmbTermDays.Items.Add(noc)
        End If
        Me.cmbTermDays.Text = noc
    End Sub

    Private Sub LogUserActivityInMonitor(ByVal activity As String)

        ' Overwrites the user's current activity. The activity text and the user ID are quoted
        ' into the text rather than bound. Finally closes the connection even when the update
        ' fails, and the exception still reaches the caller.
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity ='" & activity & "' WHERE fUserID = '" & fappuserid & "'"
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try

    End Sub

    Private Sub cmdLpTermDays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLpTermDays.Click
        Call GetNoTermDays()
    End Sub

    ''' <summary>Fills the term's dates from a term-dates record (tbTermDates).</summary>
    Private Sub cmdSelectTermDates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectTermDates.Click
        ' These shared fields are set before the list dialog opens.
        lov_add = False
        lov_type = "Term Dates"
        lov_Table = "tbTermDates"
        Dim lovForm As New me_LOV
        If lovForm.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            ' A new DataTable is filled, so v11DataSet and the tables held in it stay untouched.
            Dim dt As New DataTable
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbTermDates WHERE fNo = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' lov_ID is read only after the dialog closes with OK. Val makes it numeric, so text
            ' that is not a number becomes 0.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fNo", Val(lov_ID))
            v11DataAdapter.Fill(dt)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' Only a single match is applied, and any other count changes nothing, silently.
            ' Columns are read by name. A null date throws in Convert.ToDateTime, leaving the
            ' fields set before it already changed.
            If dt.Rows.Count = 1 Then
                Dim row As DataRow = dt.Rows(0)
                ShowItem(cmbTerm, row("fTerm"))
                dateTermStart.Value = Convert.ToDateTime(row("fTermStart"))
                dateTermEnd.Value = Convert.ToDateTime(row("fTermEnd"))
                ShowItem(cmbTermDays, row("fTermDays"))
                dateMidTermStart.Value = Convert.ToDateTime(row("fMidTermStart"))
                ShowItem(cmbMidTermDays, row("fMidTermDays"))
                ShowItem(cmbHolidays, row("fHolidays"))
                ShowItem(cmbNoWeeks, row("fNumberOfWeeks"))
                dateNextTerm.Value = Convert.ToDateTime(row("fNextTermBegins"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Term Dates")
        End Try
    End Sub

    Private Sub cmdSavePicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSavePicture.Click
        GetPicture(picSchoolCrest, "Select the school crest")
    End Sub

    Private Sub cmdGetClassPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetClassPicture.Click
        GetPicture(picClass, "Select the class picture")
    End Sub

    ''' <summary>Shows a picked image; Create or Update stores it.</summary>
    Private Sub GetPicture(ByVal picture As PictureBox, ByVal title As String)
        ' Clearing FileName stops the dialog from offering the last file chosen. Any result other
        ' than Cancel loads the file.
        OpenPictureDialog.FileName = ""
        OpenPictureDialog.Title = title
        OpenPictureDialog.Filter = "Image file (*.jpg, *.bmp, *.png) | *.jpg; *.bmp; *.png| All files (*.*) | *.*"
        If OpenPictureDialog.ShowDialog() <> DialogResult.Cancel Then
            ' The old image is disposed only after the box holds the new one, so the box never
            ' shows a disposed image. Image.FromFile keeps the chosen file open until its image is
            ' disposed.
            Dim oldImage As System.Drawing.Image = picture.Image
            picture.Image = System.Drawing.Image.FromFile(OpenPictureDialog.FileName)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    ''' <summary>Stores the crest shown as image bytes in tbSchool.fSchoolCrestImagePath.</summary>
    Private Sub SaveSchoolCrest()
        SavePicture(picSchoolCrest, "UPDATE tbSchool SET fSchoolCrestImagePath = ? WHERE fSchoolNumber = ?", Trim(txtSchoolCode.Text))
    End Sub

    ''' <summary>Stores the class picture shown as image bytes in tbClass.fClassPicture.</summary>
    Private Sub SaveClassPicture()
        SavePicture(picClass, "UPDATE tbClass SET fClassPicture = ? WHERE fClassCode = ?", Trim(txtClassCode.Text))
    End Sub

    ''' <summary>
    ''' Writes the shown image to the row whose key is id. Without an image it returns at once, so a
    ''' picture already stored is kept.
    ''' </summary>
    Private Sub SavePicture(ByVal picture As PictureBox, ByVal sql As String, ByVal id As String)
        If picture.Image Is Nothing Then Exit Sub
        Try
            Dim ms As New System.IO.MemoryStream
            ' RawFormat keeps the image's own format, such as that of the JPEG, BMP or PNG file it
            ' was loaded from.
            picture.Image.Save(ms, picture.Image.RawFormat)
            ' A separate command is used, so the adapter's shared commands and their parameters
            ' are not disturbed. The bytes bind to the first ? and the key to the second.
            Dim cmdx As New OleDb.OleDbCommand(sql, v11Connection)
            cmdx.Parameters.Add("?", OleDb.OleDbType.Binary).Value = ms.ToArray()
            cmdx.Parameters.AddWithValue("?", id)
            v11Connection.Open()
            cmdx.ExecuteNonQuery()
            v11Connection.Close()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Picture")
        End Try
    End Sub

    ''' <summary>Reads stored image bytes, or Nothing.</summary>
    Private Function StoredPicture(ByVal value As Object) As Image
        ' A null column gives Nothing, so a record without a stored picture shows an empty box.
        ' The stream is not closed here, since an image read from a stream needs it for as long as
        ' the image is used.
        If IsDBNull(value) Then Return Nothing
        Return Image.FromStream(New System.IO.MemoryStream(CType(value, Byte())))
    End Function

End Class
