' Provides a form that creates records for many kinds of school options, such as parent details,
' grade and aggregate schemes, subjects, term dates, applicant notices and marks-exchange rates,
' each kept in its own table. Choosing an option in cmbSelectOption sets table_Option and shows
' only that option's fields. cmdSave then checks the user's privilege, validates the fields for
' that option, generates an ID where one is needed, rejects duplicates and inserts the row. If
' logging is on, it also writes a line to tbLog. All queries share v11Connection, v11DataAdapter
' and v11DataSet, and SetCommandValues fills their positional "?" placeholders, so each query must
' have its text and values set right before it runs.
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

#Region " CREATE DATA INTO OPTION DATABASE TABLE"

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        ' The activity is logged on the next lines before any privilege or field check, so a
        ' refused or invalid attempt is still recorded in the monitor.
        GetUserPriv()

        'CAPTURING USER ACTIVITIES IN MONITORING
        LogUserActivityInMonitor("Creates " + Me.cmbSelectOption.Text)
        'UNLOCK TO ENABLE EDIT IN OPTION
        locks = 0 : lock = False

        Try
            ' ONLY AUTHORIZED USERS CAN CREATE OPTIONS
            If cmbSelectOption.Text = "Aggregate Scheme" Then
                ' Each option is gated by its own flag: Aggregate Scheme by f_aggregate, Grade
                ' Scheme by f_grading and Subject by f_subject. Every other option, including an
                ' empty selection, needs f_gen_option to equal "Yes".
                If f_aggregate <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed") : Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Grade Scheme" Then
                If f_grading <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed") : Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Subject" Then
                If f_subject <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed") : Exit Sub
                End If
            Else
                If f_gen_option <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed") : Exit Sub
                End If
            End If

            '********************************************************
            ' RECORDS VALIDATION

            If Me.cmbSelectOption.Text = "" Then
                ' The empty-selection test comes after the privilege check, so a user without
                ' f_gen_option sees the privilege message rather than this one.
                MsgBox("You have not selected any Option to create.", MsgBoxStyle.Information, "Select Option")
                Me.cmbSelectOption.Focus()
                Exit Sub
            End If


            ' The empty branches are deliberate: Marks Exchange, Applicant Notice and Term Dates
            ' have no name field, so only the other options require a non-blank txtName.
            If cmbSelectOption.Text = "Marks Exchange" Then
            Else
                If cmbSelectOption.Text = "Applicant Notice" Then
                Else
                    If cmbSelectOption.Text = "Term Dates" Then
                    Else
                        If Trim(txtName.Text) = "" Then
                            MsgBox("Enter Name of " & cmbSelectOption.Text & ".", MsgBoxStyle.Information, cmbSelectOption.Text)
                            txtName.Focus()
                            Exit Sub
                        End If
                    End If
                End If
            End If


            If cmbSelectOption.Text = "Applicant Notice" Then
                If txtAN_Heading.Text = "" Then
                    ' Answering Yes lets the notice be saved with an empty heading, which then
                    ' becomes the value that the duplicate check below searches for.
                    Dim ans As Integer = MsgBox("Are you sure you want to leave out the notice heading?", MsgBoxStyle.YesNo, "Notice Heading")
                    If ans = vbNo Then
                        txtAN_Heading.Focus()
                        Exit Sub
                    End If
                End If

                If txtAN_Body.Text = "" Then
                    ' The body is mandatory for every notice, unlike the heading.
                    MsgBox("Notice information or body cannot be blank?", MsgBoxStyle.Critical, "Notice Information")
                    txtAN_Body.Focus()
                    Exit Sub
                End If
            End If

            If cmbSelectOption.Text = "Term Dates" Then
                ' Both the academic year and the term must be chosen, because they become the
                ' first two columns of the tbTermDates row and form the log record ID.
                If cmbAcademicYear.Text = "" Then
                    MsgBox("Please select the School Academic Year.", MsgBoxStyle.Information, "Academic Year")
                    cmbAcademicYear.Focus()
                    Exit Sub
                End If

                If cmbTerm.Text = "" Then
                    MsgBox("Please select the School Term", MsgBoxStyle.Critical, "Term")
                    cmbTerm.Focus()
                    Exit Sub
                End If

                ' cmbTermDays is recomputed here, before the insert reads it, so the stored day
                ' count always reflects the current dates and combo values.
                GetNoTermDays()
            End If

            'SPECIFICALLY FOR THE GRADING SCHEME
            If cmbSelectOption.Text = "Grade Scheme" Then

                ' For Grade Scheme, the user types the grade letter into txtIDNo and it is stored
                ' as fNo. No number is generated for this option.
                If Trim(txtIDNo.Text) = "" Then
                    MsgBox("Enter a letter denoting a grade in an exams score mark.", MsgBoxStyle.Information, "Grade")
                    txtIDNo.Focus()
                    Exit Sub
                End If

                'CHECK SINGLE LETTER
                If Trim(txtIDNo.Text).Count > 1 Then
                    ' Count works on the trimmed text, so "B " passes while "AB" is rejected.
                    ' Aggregate Scheme below allows up to two characters.
                    MsgBox("Grade should be a single letter.", MsgBoxStyle.Exclamation, "Grade")
                    txtIDNo.Focus()
                    Exit Sub
                End If

                'CHECK FOR THE MAXIMUM MARK IN THE SCHEME
                If Val(txtMax.Text) = 0 Then
                    ' Val returns 0 for blank or non-numeric text, so "", "abc" and "0" are all
                    ' rejected. The minimum is not checked and is saved as 0 when left blank.
                    MsgBox("Please enter the maximum mark for this grade.", MsgBoxStyle.Exclamation, "Maximum Grade")
                    txtMax.Focus()
                    Exit Sub
                End If

                'SPECIFICALLY FOR EXCHANGE OF MARKS
            ElseIf cmbSelectOption.Text = "Marks Exchange" Then

                ' The row-of-dashes entry in cmbAY is treated the same as no selection.
                If cmbAY.Text = "-------------" Then
                    MsgBox("Please select the academic year.", MsgBoxStyle.Exclamation, "Not valid")
                    cmbAY.Focus()
                    Exit Sub
                End If

                If cmbAY.Text = "" Then
                    MsgBox("Please select the academic year.", MsgBoxStyle.Exclamation, "Not valid")
                    cmbAY.Focus()
                    Exit Sub
                End If


                If Trim(txtLabelA.Text) = "" Then
                    MsgBox("Please put down the rate label.", MsgBoxStyle.Exclamation, "Rate Label A")
                    txtLabelA.Focus()
                    Exit Sub
                End If


                If Trim(txtLabelB.Text) = "" Then
                    MsgBox("Please put down the rate label.", MsgBoxStyle.Exclamation, "Rate Label B")
                    txtLabelB.Focus()
                    Exit Sub
                End If

                ' Both rates must be non-zero. Rate A is checked through Value and Rate B through
                ' its Text, which VB converts to a number for the comparison.
                If numRateA.Value = 0 Then
                    MsgBox("Please put down the Rate A.", MsgBoxStyle.Exclamation, "Rate A")
                    numRateA.Focus()
                    Exit Sub
                End If

                If numRateB.Text = 0 Then
                    MsgBox("Please put down the Rate B.", MsgBoxStyle.Exclamation, "Rate B")
                    numRateB.Focus()
                    Exit Sub
                End If

            ElseIf cmbSelectOption.Text = "Aggregate Scheme" Then

                If Trim(txtIDNo.Text) = "" Then
                    ' Aggregate Scheme also takes its key from the user. It allows up to two
                    ' letters because aggregates can be two-character codes.
                    MsgBox("Enter up to two (2) letters denoting a grade in an exams score mark.", MsgBoxStyle.Information, "Aggregate")
                    txtIDNo.Focus()
                    Exit Sub
                End If

                '********* CHECK MAX 2 LETTERS
                If Trim(txtIDNo.Text).Count > 2 Then
                    MsgBox("Grade should be up to two (2) letters.", MsgBoxStyle.Exclamation, "Aggregate")
                    txtIDNo.Focus()
                    Exit Sub
                End If

                '*************** CHECK FOR THE MAXIMUM AGGREGATE IN THE SCHEME
                If Val(txtMax.Text) = 0 Then
                    MsgBox("Please enter the maximum mark for this aggregate.", MsgBoxStyle.Exclamation, "Maximum Aggregate Grade")
                    txtMax.Focus()
                    Exit Sub
                End If


            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                '**************** FORCE SYSTEM TO AUTOGENERATE
                GenerateApplicationNoticeID()

            ElseIf cmbSelectOption.Text = "Term Dates" Then

            Else : GenerateOptionID()

            End If

            'END OF DETAILED VALIDATION CHECK FOR OTHER OPTIONS

            '***************************************************************
            ' START VALIDATIONS FOR PARENTAL OPTIONS

            v11DataSet.Reset() 'THIS MAKES ADD WORK OTHERWISE TABLE DOESNT UPDATE WHEN ADD IS CLICKED

            ' The duplicate-check query is built only here, after any ID generation, because
            ' NextFreeID reuses v11DataAdapter.SelectCommand and overwrites its text. Marks
            ' Exchange allows only one row per academic year.
            If cmbSelectOption.Text = "Marks Exchange" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & table_Option & " WHERE fAcademicYear= ?"
                SetCommandValues(v11DataAdapter.SelectCommand, Trim(cmbAY.Text))
            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                ' The same checkbox rule picks the table for the ID, for this duplicate check and
                ' for the insert below, so all three use the same notice table.
                Dim tabNotice As String = ""
                If chkCustomNotice.Checked = True Then
                    tabNotice = "tbNotice"
                Else : tabNotice = "tbApplicantNotice"
                End If
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & tabNotice & " WHERE fHeading= ?"
                SetCommandValues(v11DataAdapter.SelectCommand, Trim(txtAN_Heading.Text))

            ElseIf cmbSelectOption.Text = "Term Dates" Then
            Else
                ' Other options are matched by name. The search value is upper-cased, while the
                ' insert below stores the trimmed text as typed.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & table_Option & " WHERE fName= ?"
                SetCommandValues(v11DataAdapter.SelectCommand, Trim(txtName.Text).ToUpper)

            End If

            If cmbSelectOption.Text = "Term Dates" Then
                ' Term Dates has no duplicate query, so the fill and the existence test are
                ' skipped and control goes straight to the insert.
                GoTo jump_section
            End If

            ' The DataSet was reset just above, so Tables(0) holds only the rows from this query.
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim v11Table As DataTable = v11DataSet.Tables(0) 'REFRES THE DATASET
            'CHECK VALIDITY OF RECORDS ALREADY CREATED

            If v11Table.Rows.Count > 0 Then

                ' A matching row ends the save before anything is written.
                MsgBox("This " & cmbSelectOption.Text & " has been created already.", MsgBoxStyle.Exclamation, cmbSelectOption.Text & " Exists")
                Exit Sub
            End If
jump_section:
            ' The insert branches only set InsertCommand's text and values. Execution happens
            ' once, after the chain, for whichever branch ran.
            If cmbSelectOption.Text = "Paternal" Then

                'VALIDATE EMAIL
                If Trim(txtEmail.Text) <> "" Then
                    ' An email is optional; it is validated only when one was entered.
                    If isEmailField(Trim(txtEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        txtEmail.Focus()
                        Exit Sub
                    End If
                End If
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fNo,fName,fNote,fUserID,fCreatedDate," & _
                                                                 "fCreatedTime,fGender,fEmail,fMaritalStatus," & _
                                                                 "fProfession,fPlaceOfWork,fBusiness,fPlaceOfBusiness,fContact,fResidentialAddress,fPostalAddress)" & _
                                                                 "VALUES(? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ?)"
                ' Values are bound by position, so their order must match the column list above.
                ' Here fUserID comes before fGender, unlike the Maternal and Guardian lists.
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtIDNo.Text), Trim(txtName.Text), Trim(txtNote.Text), fappuserid, _
                                 CStr(GetCurrentServerDateTime()), CStr(GetCurrentServerDateTime()), Trim(cmbGender.Text), _
                                 Trim(txtEmail.Text), Trim(cmbMaritalStatus.Text), _
                                 Trim(cmbProfession.Text), Trim(txtPlaceWork.Text), Trim(cmbBusiness.Text), _
                                 Trim(txtPlaceBusiness.Text), Trim(txtContact.Text), _
                                 Trim(txtResidential.Text), Trim(txtPostal.Text))
            ElseIf cmbSelectOption.Text = "Maternal" Then
                'VALIDATE EMAIL
                If Trim(txtEmail.Text) <> "" Then
                    If isEmailField(Trim(txtEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        txtEmail.Focus()
                        Exit Sub
                    End If
                End If
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fNo,fName,fNote,fGender,fUserID,fCreatedDate," & _
                                                                 "fCreatedTime,fEmail,fMaritalStatus," & _
                                                                 "fProfession,fPlaceOfWork,fBusiness,fPlaceOfBusiness,fContact,fResidentialAddress,fPostalAddress)" & _
                                                                 "VALUES(? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ?)"
                ' Maternal and Guardian use the same column order, with fGender fourth and fUserID
                ' fifth. Each value list follows its own INSERT.
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtIDNo.Text), Trim(txtName.Text), Trim(txtNote.Text), Trim(cmbGender.Text), _
                                 fappuserid, CStr(GetCurrentServerDateTime()), CStr(GetCurrentServerDateTime()), _
                                 Trim(txtEmail.Text), Trim(cmbMaritalStatus.Text), _
                                 Trim(cmbProfession.Text), Trim(txtPlaceWork.Text), Trim(cmbBusiness.Text), _
                                 Trim(txtPlaceBusiness.Text), Trim(txtContact.Text), _
                                 Trim(txtResidential.Text), Trim(txtPostal.Text))


            ElseIf cmbSelectOption.Text = "Guardian" Then
                'VALIDATE EMAIL
                If Trim(txtEmail.Text) <> "" Then
                    If isEmailField(Trim(txtEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        txtEmail.Focus()
                        Exit Sub
                    End If
                End If
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fNo,fName,fNote,fGender,fUserID,fCreatedDate," & _
                                                                 "fCreatedTime,fEmail,fMaritalStatus," & _
                                                                 "fProfession,fPlaceOfWork,fBusiness,fPlaceOfBusiness,fContact,fResidentialAddress,fPostalAddress)" & _
                                                                 "VALUES(? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ?)"
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtIDNo.Text), Trim(txtName.Text), Trim(txtNote.Text), Trim(cmbGender.Text), _
                                 fappuserid, CStr(GetCurrentServerDateTime()), CStr(GetCurrentServerDateTime()), _
                                 Trim(txtEmail.Text), Trim(cmbMaritalStatus.Text), _
                                 Trim(cmbProfession.Text), Trim(txtPlaceWork.Text), Trim(cmbBusiness.Text), _
                                 Trim(txtPlaceBusiness.Text), Trim(txtContact.Text), _
                                 Trim(txtResidential.Text), Trim(txtPostal.Text))

            ElseIf Me.cmbSelectOption.Text = "" Then
                MsgBox("You have not selected any Option to manage.", MsgBoxStyle.Information, "Select Option")
                Me.cmbSelectOption.Focus()
                Exit Sub

                ' GRADING SCHEME
            ElseIf cmbSelectOption.Text = "Grade Scheme" Then
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fNo,fName,fUserID,fCreatedDate," & _
                                                                "fCreatedTime,fMin,fMax,fNote)" & _
                                                                "VALUES(? , ? , ? , ? , ? , ? , ? , ?)"
                ' Min and max go through Val and then CStr, so "45.5 marks" is stored as "45.5"
                ' and a blank field is stored as "0".
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtIDNo.Text), Trim(txtName.Text), _
                                 fappuserid, _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(Val(txtMin.Text)), _
                                 CStr(Val(txtMax.Text)), _
                                 Trim(txtNote.Text))
                ' GRADING SCHEME END 

                ' START TERM DATES
            ElseIf cmbSelectOption.Text = "Term Dates" Then
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbTermDates(fAcademicYear,fTerm,fTermStart,fTermEnd,fTermDays,fMidTermStart,fMidTermDays,fHolidays,fNumberOfWeeks,fNextTermBegins,fUserID,fCreatedDate,fCreatedTime)" & _
                                                                "VALUES(? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ?)"
                ' The date pickers' values are turned into text by CStr using the current
                ' culture's date format. fTermDays takes the figure GetNoTermDays placed in
                ' cmbTermDays.
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(cmbAcademicYear.Text), _
                                 Trim(cmbTerm.Text), _
                                 CStr(dateTermStart.Value), _
                                 CStr(dateTermEnd.Value), _
                                 CStr(Val(cmbTermDays.Text)), _
                                 CStr(dateMidTermStart.Value), _
                                 CStr(Val(cmbMidTermDays.Text)), _
                                 CStr(Val(cmbHolidays.Text)), _
                                 CStr(Val(cmbNoWeeks.Text)), _
                                 CStr(dateNextTerm.Value), _
                                 fappuserid, _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(GetCurrentServerDateTime()))
                ' TERM DATES END 

                'APPLICANT NOTICE
            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                Dim tabNotice As String = ""
                If chkCustomNotice.Checked = True Then
                    tabNotice = "tbNotice"
                Else : tabNotice = "tbApplicantNotice"
                End If

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & tabNotice & "(fID,fHeading,fUserID,fCreatedDate," & _
                                                                "fCreatedTime,fBody,fNote)" & _
                                                                "VALUES(? , ? , ? , ? , ? , ? , ?)"
                ' txtAN_ID was filled by GenerateApplicationNoticeID during validation, so the ID
                ' matches the chosen notice table.
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtAN_ID.Text), Trim(txtAN_Heading.Text), fappuserid, _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(GetCurrentServerDateTime()), _
                                 Trim(txtAN_Body.Text), _
                                 Trim(txtAN_Note.Text))
                'MARKS EXCHANGE
            ElseIf cmbSelectOption.Text = "Marks Exchange" Then
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fAcademicYear,fClassScoreLabel,fClassScoreRate,fExamScoreLabel,fExamScoreRate,fNote,fUserID,fCreatedDate,fCreatedTime)" & _
                                                                   "VALUES(? , ? , ? , ? , ? , ? , ? , ? , ?)"
                ' The rates are saved as the text of the NumericUpDown values. The academic year
                ' is the key that the duplicate check looked up.
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(cmbAY.Text), _
                                 Trim(txtLabelA.Text), _
                                 CStr(numRateA.Value), _
                                 Trim(txtLabelB.Text), _
                                 CStr(numRateB.Value), _
                                 txtNote.Text, _
                                 fappuserid, _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(GetCurrentServerDateTime()))
                'SPECIFICALLY AGGREGATE OPTION
            ElseIf cmbSelectOption.Text = "Aggregate Scheme" Then
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fNo,fName,fUserID,fCreatedDate," & _
                                                           "fCreatedTime,fMin,fMax,fNote)" & _
                                                           "VALUES(? , ? , ? , ? , ? , ? , ? , ?)"
                ' Uses the same column layout as Grade Scheme, but the rows go to the aggregate
                ' option's own table through table_Option.
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtIDNo.Text), Trim(txtName.Text), _
                                 fappuserid, _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(Val(txtMin.Text)), _
                                 CStr(Val(txtMax.Text)), _
                                 Trim(txtNote.Text))
            ElseIf cmbSelectOption.Text = "Subject" Then
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fNo,fName,fUserID,fCreatedDate," & _
                                                           "fCreatedTime,fNote,fAggregate)" & _
                                                           "VALUES(? , ? , ? , ? , ? , ? , ?)"
                ' Subject also stores the chosen aggregate, read from cmbAggregate, which is
                ' visible only for this option.
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtIDNo.Text), Trim(txtName.Text), _
                                 fappuserid, _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(GetCurrentServerDateTime()), _
                                 Trim(txtNote.Text), _
                                 cmbAggregate.Text)

                'OTHER OPTIONS
            Else
                ' Any other option stores only the generated number, the name and the note.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & table_Option & "(fNo,fName,fUserID,fCreatedDate," & _
                                                           "fCreatedTime,fNote)" & _
                                                           "VALUES(? , ? , ? , ? , ? , ?)"
                SetCommandValues(v11DataAdapter.InsertCommand, Trim(txtIDNo.Text), Trim(txtName.Text), _
                                 fappuserid, _
                                 CStr(GetCurrentServerDateTime()), _
                                 CStr(GetCurrentServerDateTime()), _
                                 Trim(txtNote.Text))

            End If

            ' The connection is opened only for the insert. Fill manages the connection by itself,
            ' so it is left closed between queries, and the Catch block closes it if the insert
            ' throws.
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
            ' Clearing the parameters leaves InsertCommand empty for the log insert or the next
            ' save.
            v11DataAdapter.InsertCommand.Parameters.Clear()

            ' The wording depends only on chkCustomNotice: when it is ticked, the notice text is
            ' shown; otherwise the option's name is used.
            If Me.chkCustomNotice.Checked Then
                MsgBox("Notice successfully created.", MsgBoxStyle.Information, "Saved")
            Else
                MsgBox(cmbSelectOption.Text & " successfully created.", MsgBoxStyle.Information, "Saved")
            End If

            '************ RECORDS MONITORING
            If cmbSelectOption.Text = "Marks Exchange" Then
                ' Marks Exchange has no txtIDNo, so its log uses the academic year as the record
                ' ID. It then returns early, giving focus to cmbAY because txtName is hidden for
                ' this option.
                Dim aa As String
                If fLoggingStatus = "Yes" Then

                    If Me.chkCustomNotice.Checked Then
                        aa = "New Notice created successfully"
                    Else : aa = "New " & cmbSelectOption.Text & " created successfully"
                    End If

                    v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & _
                                                               "VALUES(? , ? , ? , ? , ?)"
                    ' Time and date are logged separately: the short time string, and the date
                    ' part only, converted with CStr.
                    SetCommandValues(v11DataAdapter.InsertCommand, fappuserid, Trim(cmbAY.Text), _
                                     aa, _
                                     GetCurrentServerDateTime.Value.ToShortTimeString, _
                                     CStr(GetCurrentServerDateTime.Value.Date))
                    v11Connection.Open()
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                    v11Connection.Close()
                    v11DataAdapter.InsertCommand.Parameters.Clear()
                End If
                Me.cmbAY.Focus()
                Exit Sub
            End If

            If fLoggingStatus = "Yes" Then
                Dim datarecord As String = "New " & cmbSelectOption.Text & " created successfully"
                'SPECIFICALLY FOR THE TERM DATES AS T HE recordID IS CONCATENATED ACADEMIC YEAR WITH TERM
                If cmbSelectOption.Text = "Term Dates" Then
                    ' Term Dates has no single key, so the record ID is built as "<year>_<term>".
                    ' For example, year X and term Y give "X_Y". This also changes the visible
                    ' txtIDNo text.
                    txtIDNo.Text = cmbAcademicYear.Text & "_" & cmbTerm.Text
                End If
                'WRITE CREATION ACTIVITY INTO THE LOG
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & _
                                                           "VALUES(? , ? , ? , ? , ?)"
                ' For other options, txtIDNo holds the generated number or the typed grade or
                ' aggregate, and that value becomes the logged record ID.
                SetCommandValues(v11DataAdapter.InsertCommand, fappuserid, Trim(txtIDNo.Text), _
                                 datarecord, _
                                 GetCurrentServerDateTime.Value.ToShortTimeString, _
                                 CStr(GetCurrentServerDateTime.Value.Date))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If
            ' Focus returns to the name field, ready for the next entry of the same option.
            txtName.Focus()

        Catch ex As Exception
            ' The connection may still be open if an insert threw between Open and Close. Closing
            ' it here keeps the next Open from failing on an already-open connection.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Create Option")
        End Try


    End Sub

    'FILLS THE COMMAND PLACEHOLDERS IN ORDER
    Private Sub SetCommandValues(ByVal cmd As System.Data.OleDb.OleDbCommand, ByVal ParamArray values() As String)
        ' Old parameters are removed first, so each call leaves exactly one parameter per value.
        ' OleDb binds "?" by position, so the names are ignored and the order of values must match
        ' the placeholders. A Nothing value is sent as "".
        cmd.Parameters.Clear()
        For Each value As String In values
            cmd.Parameters.AddWithValue("?", If(value, ""))
        Next
    End Sub

#End Region

#Region " OPTION SELECTION AND HELPERS"

    ''' <summary>The table of the option chosen in cmbSelectOption, read by Create, Find and Update.</summary>
    Public table_Option As String = ""

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every query on this form runs through v11Connection, so the connection string must be
        ' set here before any save or lookup.
        v11Connection.ConnectionString = appServer
    End Sub

    ''' <summary>
    ''' Sets table_Option for the chosen option (tb and its name without spaces, as the lookups
    ''' name them) and shows the fields that option uses.
    ''' </summary>
    Private Sub cmbSelectOption_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectOption.SelectedIndexChanged
        ' Names outside the special cases map by removing spaces; for example, "Grade Scheme"
        ' becomes "tbGradeScheme". "City or Town" is listed separately because that rule would
        ' give "tbCityorTown".
        Dim opt As String = cmbSelectOption.Text
        If opt = "Maternal" Then
            table_Option = "tbMother"
        ElseIf opt = "Paternal" Then
            table_Option = "tbFather"
        ElseIf opt = "City or Town" Then
            table_Option = "tbCityTown"
        Else : table_Option = "tb" & Replace(opt, " ", "")
        End If

        ' The option decides which controls show. Marks Exchange swaps the ID and name pair for
        ' the year, label and rate controls, and only the two schemes show min and max.
        Dim marks As Boolean = (opt = "Marks Exchange")
        Dim scheme As Boolean = (opt = "Grade Scheme" OrElse opt = "Aggregate Scheme")
        lbl1.Visible = Not marks : txtIDNo.Visible = Not marks : lblName.Visible = Not marks : txtName.Visible = Not marks
        lblEx1.Visible = marks : lblEx2.Visible = marks : lblEx3.Visible = marks : lblEx4.Visible = marks : lblEx5.Visible = marks
        cmbAY.Visible = marks : txtLabelA.Visible = marks : numRateA.Visible = marks : txtLabelB.Visible = marks : numRateB.Visible = marks
        lblMin.Visible = scheme : txtMin.Visible = scheme : lblMax.Visible = scheme : txtMax.Visible = scheme
        lblAggregateScore.Visible = (opt = "Subject") : cmbAggregate.Visible = (opt = "Subject")
        pixMore.Visible = Not (opt = "Paternal" OrElse opt = "Maternal" OrElse opt = "Guardian")
        grpTermDates.Visible = (opt = "Term Dates")
        GroupBoxN.Visible = (opt = "Applicant Notice")
        GroupBoxU.Visible = (opt = "Term Dates" OrElse opt = "Applicant Notice")

        ' txtIDNo is cleared here because ClearAllFields keeps it, so switching options starts
        ' with an empty key.
        txtIDNo.Clear()
        ClearAllFields()
    End Sub

    'CLEARS THE FIELDS THAT FIND FILLS, KEEPING THE KEY THAT WAS SEARCHED
    Private Sub ClearAllFields()
        ' Rates are reset to 0, which is the value the save validation treats as "not entered".
        txtName.Clear() : txtNote.Clear() : txtMin.Clear() : txtMax.Clear() : cmbAggregate.Text = ""
        txtLabelA.Clear() : txtLabelB.Clear() : numRateA.Value = 0 : numRateB.Value = 0
        cmbGender.Text = "" : cmbMaritalStatus.Text = "" : cmbProfession.Text = "" : txtPlaceWork.Clear()
        cmbBusiness.Text = "" : txtPlaceBusiness.Clear() : txtContact.Clear() : txtResidential.Clear()
        txtPostal.Clear() : txtEmail.Clear() : txtUserID.Clear()
        ' lbID and lbMembers are parallel lists, so they are always cleared together.
        lbID.Items.Clear() : lbMembers.Items.Clear()
    End Sub

    ''' <summary>
    ''' Computes the term's teaching days and puts the result into cmbTermDays. For example, 90 days
    ''' between the start and end dates, 5 mid-term days, 3 holidays and 13 weeks give 90 - 5 - 3 -
    ''' (2*13 - 1) + 2 = 59.
    ''' </summary>
    Private Sub GetNoTermDays()
        Dim noc As Integer = 0
        ' DateDiff returns a Long and Val returns Doubles, so the result is converted to Integer
        ' when it is assigned to noc.
        noc = DateDiff(DateInterval.Day, Me.dateTermStart.Value, Me.dateTermEnd.Value) - Val(Me.cmbMidTermDays.Text) - Val(cmbHolidays.Text) - (2 * Val(cmbNoWeeks.Text) - 1) + 2
        ' The value is added to the list only if it is not already there, so repeated saves with
        ' the same dates do not add duplicate entries.
        If Me.cmbTermDays.Items.Contains(noc) = True Then
        Else
            Me.cmbTermDays.Items.Add(noc)
        End If
        Me.cmbTermDays.Text = noc
    End Sub

    'PUTS THE FIRST UNUSED NUMBER OF THE OPTION'S TABLE INTO txtIDNo
    Private Sub GenerateOptionID()
        txtIDNo.Text = NextFreeID(table_Option, "fNo")
    End Sub

    'PUTS THE FIRST UNUSED NUMBER OF THE NOTICE TABLE INTO txtAN_ID
    Private Sub GenerateApplicationNoticeID()
        ' The checkbox picks between the custom and applicant notice tables, the same choice made
        ' for the duplicate check and the insert.
        If chkCustomNotice.Checked = True Then
            txtAN_ID.Text = NextFreeID("tbNotice", "fID")
        Else : txtAN_ID.Text = NextFreeID("tbApplicantNotice", "fID")
        End If
    End Sub

    ''' <summary>
    ''' Tests the numbers 1 to 1000 in order, with one query each, and returns the first one that
    ''' has no row in the table. For example, if 1, 2 and 4 exist, it returns "3". If all 1000 are
    ''' taken, it returns "". It overwrites the shared SelectCommand and resets v11DataSet on each
    ''' pass, so Tables(0) holds only the current probe's result.
    ''' </summary>
    Private Function NextFreeID(ByVal table As String, ByVal key As String) As String
        Dim dt As DataTable
        For i As Integer = 1 To 1000
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT " & key & " FROM " & table & " WHERE " & key & " = ?"
            SetCommandValues(v11DataAdapter.SelectCommand, CStr(i))
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            dt = v11DataSet.Tables(0)
            If dt.Rows.Count = 0 Then Return CStr(i)
        Next
        Return ""
    End Function

    'LISTS THE STUDENTS WHOSE MOTHER, FATHER OR GUARDIAN IS THE SPONSOR IN txtIDNo
    Private Sub SearchForSponsorStudents()
        lbID.Items.Clear() : lbMembers.Items.Clear()
        ' Any option other than Maternal or Paternal searches the fGuardian column.
        Dim sponsorField As String = "fGuardian"
        If cmbSelectOption.Text = "Maternal" Then sponsorField = "fMaternal"
        If cmbSelectOption.Text = "Paternal" Then sponsorField = "fPaternal"
        ' A separate DataSet is used so that this lookup does not disturb v11DataSet.
        Dim students As New DataSet
        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fFullName FROM tbStudent WHERE " & sponsorField & " = ? ORDER BY fFullName"
        SetCommandValues(v11DataAdapter.SelectCommand, Trim(txtIDNo.Text))
        v11DataAdapter.Fill(students)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        ' Row order follows fFullName. Each student's number and name are added at the same index,
        ' which keeps the two lists aligned.
        For Each row As DataRow In students.Tables(0).Rows
            lbID.Items.Add(Convert.ToString(row(0)))
            lbMembers.Items.Add(Convert.ToString(row(1)))
        Next
    End Sub

#End Region

End Class
