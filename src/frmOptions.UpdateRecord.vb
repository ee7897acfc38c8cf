' Saves edits to an existing lookup record from the options form. The Update button runs in
' stages: it checks permission for the chosen option, validates that option's fields, confirms the
' record exists with a SELECT, runs a parameterized UPDATE built for that option, and can then
' write a row to tbLog. Every query goes through the form's shared v11DataAdapter and
' v11Connection, so each parameter collection is cleared before it is filled and again after use.
' The text in cmbSelectOption picks the branch at each stage, and table_Option names the target
' table for every option except Applicant Notice, which chooses between two tables by
' chkCustomNotice. Two lookup buttons set the shared lov_ fields, open a list-of-values dialog,
' and copy the returned lov_Name into the marital status or profession combo.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the Update button in a fixed order: refusal of Term Dates, activity logging,
    ''' privilege check, field validation, existence check, UPDATE, confirmation, and optional log
    ''' insert. Any early Exit Sub leaves the database untouched, and every failure past the Try
    ''' lands in one Catch that resets the shared adapter and connection.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Term Dates is refused before anything else runs, so such a click neither reaches the
        ' activity monitor nor the privilege checks.
        If cmbSelectOption.Text = "Term Dates" Then
            MsgBox("Not allowed." + vbCrLf + "Please if there are changes to be made just delete it first and recreate it.", MsgBoxStyle.Exclamation, "Term Dates Changes")
            Exit Sub
        End If

        ' Runs ahead of the checks below that read f_aggregate, f_grading, f_subject and
        ' f_gen_option.
        GetUserPriv()
        ' Logged before the privilege and field checks, so attempts that are refused or fail
        ' validation are still recorded with the selected option's name.
        LogUserActivityInMonitor("Updates " + cmbSelectOption.Text)

        ' Both are reset on every click, before any path can exit.
        locks = 0
        [lock] = False
        Dim v11Table As DataTable

        ' From here on, any exception from validation, the SELECT, the UPDATE or the log insert
        ' goes to the Catch below, which closes the connection and clears all three parameter
        ' collections.
        Try
            ' Only Aggregate Scheme, Grade Scheme and Subject have their own flags. Every other
            ' option, including an empty selection, needs f_gen_option.
            If cmbSelectOption.Text = "Aggregate Scheme" Then
                ' The comparison is exact and case-sensitive, so a flag of "yes", "Y" or an empty
                ' string refuses the task just as "No" does.
                If f_aggregate <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Grade Scheme" Then
                If f_grading <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Subject" Then
                If f_subject <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            Else
                If f_gen_option <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            End If

            ' An empty selection only gets this far when f_gen_option is "Yes"; otherwise the
            ' privilege branch above has already exited.
            If cmbSelectOption.Text = "" Then
                MsgBox("You have not selected any Option to update.", MsgBoxStyle.Information, "Select Option")
                cmbSelectOption.Focus()
                Exit Sub
            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                ' Applicant Notice is identified only by its ID; heading, body and note may be
                ' blank and are written as they are.
                If txtAN_ID.Text = "" Then
                    MsgBox("There is no specified " & cmbSelectOption.Text & " to update.", MsgBoxStyle.Information, cmbSelectOption.Text)
                    txtAN_ID.Focus()
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Marks Exchange" Then
                ' The academic year combo is rejected both when it shows the dashed placeholder
                ' item and when it is empty.
                If cmbAY.Text = "-------------" Then
                    MsgBox("Please select the academic year.", MsgBoxStyle.Exclamation, "Not valid")
                    cmbAY.Focus()
                    Exit Sub
                ElseIf cmbAY.Text = "" Then
                    MsgBox("Please select the academic year.", MsgBoxStyle.Exclamation, "Not valid")
                    cmbAY.Focus()
                    Exit Sub
                ElseIf txtLabelA.Text = "" Then
                    MsgBox("Please put down the rate label.", MsgBoxStyle.Exclamation, "Rate Label A")
                    txtLabelA.Focus()
                    Exit Sub
                ElseIf txtLabelB.Text = "" Then
                    MsgBox("Please put down the rate label.", MsgBoxStyle.Exclamation, "Rate Label B")
                    txtLabelB.Focus()
                    Exit Sub
                ElseIf numRateA.Text = "" Then
                    MsgBox("Please put down the Rate A.", MsgBoxStyle.Exclamation, "Rate A")
                    numRateA.Focus()
                    Exit Sub
                ElseIf numRateB.Text = "" Then
                    MsgBox("Please put down the Rate B.", MsgBoxStyle.Exclamation, "Rate B")
                    numRateB.Focus()
                    Exit Sub
                End If
            Else
                ' Trim makes a name of only spaces count as empty. Every option not handled above,
                ' including Paternal, Maternal, Guardian, Grade Scheme, Aggregate Scheme and
                ' Subject, requires a name.
                If Trim(txtName.Text) = "" Then
                    MsgBox("Enter Name of " & cmbSelectOption.Text & ".", MsgBoxStyle.Information, cmbSelectOption.Text)
                    txtName.Focus()
                    Exit Sub
                End If
            End If

            ' Reset drops the tables from earlier fills, so Tables(0) below is the result of this
            ' click's SELECT and not a stale one.
            v11DataSet.Reset()

            ' The SelectCommand is shared across the form, so leftover parameters from another
            ' query must go before this one's are added.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            If cmbSelectOption.Text = "Marks Exchange" Then

                ' Marks Exchange rows are located by academic year rather than by record number.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & table_Option & _
                    " WHERE fAcademicYear= ? "
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("fAcademicYear", Trim(cmbAY.Text))
            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                ' This existence check reads the table that chkCustomNotice picks for the UPDATE.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & If(chkCustomNotice.Checked, "tbNotice", "tbApplicantNotice") & " WHERE fID= ? "
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("fID", Trim(txtAN_ID.Text))
            Else
                ' Every other option is located by the record number in txtIDNo.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & table_Option & _
                    " WHERE  fNo = ?"
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))
            End If

            ' Fill opens v11Connection itself when it is closed and closes it again afterwards, so
            ' no explicit Open is needed for the SELECT.
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()

            v11Table = v11DataSet.Tables(0)

            ' A missing record stops the update before any UPDATE text or parameters are set.
            If v11Table.Rows.Count = 0 Then
                MsgBox("This " & cmbSelectOption.Text & " does not exist.", MsgBoxStyle.Exclamation, cmbSelectOption.Text & " not found")
                Exit Sub
            End If

            v11DataAdapter.UpdateCommand.Parameters.Clear()
            ' For the three contact options the email is optional: it is validated only when
            ' something other than spaces was entered, and a blank email is stored as an empty
            ' string.
            If cmbSelectOption.Text = "Paternal" Then
                If Trim(txtEmail.Text) <> "" Then
                    If isEmailField(Trim(txtEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        txtEmail.Focus()
                        Exit Sub
                    End If
                End If

                ' OleDb binds "?" placeholders by position, not by name, so the sixteen
                ' AddWithValue calls below must follow this SET list in order and end with fNo for
                ' the WHERE.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fName=?, " & _
                                               "fNote=?, " & _
                                               "fGender=?, " & _
                                               "fEmail=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fMaritalStatus=?, " & _
                                               "fProfession=?, " & _
                                               "fPlaceOfWork=?, " & _
                                               "fBusiness=?, " & _
                                               "fPlaceOfBusiness=?, " & _
                                               "fContact=?, " & _
                                               "fResidentialAddress=?, " & _
                                               "fPostalAddress=? " & _
                                               "WHERE fNo= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fName", Trim(txtName.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fGender", Trim(cmbGender.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fEmail", Trim(txtEmail.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                ' Both the date and the time column receive the full server date-time converted to
                ' text, each from its own call. Together with fUserID they stamp the last editor
                ' on each update.
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fMaritalStatus", Trim(cmbMaritalStatus.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fProfession", Trim(cmbProfession.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPlaceOfWork", Trim(txtPlaceWork.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fBusiness", Trim(cmbBusiness.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPlaceOfBusiness", Trim(txtPlaceBusiness.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fContact", Trim(txtContact.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fResidentialAddress", Trim(txtResidential.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPostalAddress", Trim(txtPostal.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))

            ElseIf cmbSelectOption.Text = "Maternal" Then
                If Trim(txtEmail.Text) <> "" Then
                    If isEmailField(Trim(txtEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        txtEmail.Focus()
                        Exit Sub
                    End If
                End If

                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fName=?, " & _
                                               "fNote=?, " & _
                                               "fGender=?, " & _
                                               "fEmail=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fMaritalStatus=?, " & _
                                               "fProfession=?, " & _
                                               "fPlaceOfWork=?, " & _
                                               "fBusiness=?, " & _
                                               "fPlaceOfBusiness=?, " & _
                                               "fContact=?, " & _
                                               "fResidentialAddress=?, " & _
                                               "fPostalAddress=? " & _
                                               "WHERE fNo= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fName", Trim(txtName.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fGender", Trim(cmbGender.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fEmail", Trim(txtEmail.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fMaritalStatus", Trim(cmbMaritalStatus.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fProfession", Trim(cmbProfession.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPlaceOfWork", Trim(txtPlaceWork.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fBusiness", Trim(cmbBusiness.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPlaceOfBusiness", Trim(txtPlaceBusiness.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fContact", Trim(txtContact.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fResidentialAddress", Trim(txtResidential.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPostalAddress", Trim(txtPostal.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))

            ElseIf cmbSelectOption.Text = "Guardian" Then

                ' Guardian applies the same optional email rule as the other two contact options.
                If Trim(txtEmail.Text) <> "" Then
                    If isEmailField(Trim(txtEmail.Text)) = False Then
                        MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                        txtEmail.Focus()
                        Exit Sub
                    End If
                End If

                ' Here fMaritalStatus and fProfession come before fUserID, unlike the Paternal and
                ' Maternal statements. The parameters below follow this order, so any column moved
                ' in the text must also be moved in the calls.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fName=?, " & _
                                               "fNote=?, " & _
                                               "fGender=?, " & _
                                               "fEmail=?, " & _
                                               "fMaritalStatus=?, " & _
                                               "fProfession=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fPlaceOfWork=?, " & _
                                               "fBusiness=?, " & _
                                               "fPlaceOfBusiness=?, " & _
                                               "fContact=?, " & _
                                               "fResidentialAddress=?, " & _
                                               "fPostalAddress=? " & _
                                               "WHERE fNo= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fName", Trim(txtName.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fGender", Trim(cmbGender.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fEmail", Trim(txtEmail.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fMaritalStatus", Trim(cmbMaritalStatus.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fProfession", Trim(cmbProfession.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPlaceOfWork", Trim(txtPlaceWork.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fBusiness", Trim(cmbBusiness.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPlaceOfBusiness", Trim(txtPlaceBusiness.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fContact", Trim(txtContact.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fResidentialAddress", Trim(txtResidential.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fPostalAddress", Trim(txtPostal.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))
            ElseIf cmbSelectOption.Text = "" Then
                MsgBox("You have not selected any Option to be updated.", MsgBoxStyle.Information, "Select Option")
                Exit Sub
            ElseIf cmbSelectOption.Text = "Grade Scheme" Then
                ' Val reads only the leading number. A blank entry or "abc" gives 0 and is
                ' rejected, while "75 marks" gives 75 and passes. A zero maximum is rejected too.
                ' txtMin is not checked, so a blank minimum is stored as "0".
                If Val(txtMax.Text) = 0 Then
                    MsgBox("Please enter the maximum mark for this grade.", MsgBoxStyle.Exclamation, "Maximum Grade")
                    txtMax.Focus()
                    Exit Sub
                End If
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fName=?, " & _
                                               "fMin=?, " & _
                                               "fMax=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fNote=? " & _
                                               "WHERE fNo= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fName", Trim(txtName.Text))
                ' CStr(Val(...)) stores the parsed number and not the raw text. For example, " 40
                ' " becomes "40" and "4O" becomes "4".
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fMin", CStr(Val(txtMin.Text)))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fMax", CStr(Val(txtMax.Text)))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))
            ElseIf cmbSelectOption.Text = "Aggregate Scheme" Then
                ' Aggregate Scheme follows the same maximum check and column set as Grade Scheme,
                ' against whatever table table_Option names.
                If Val(txtMax.Text) = 0 Then
                    MsgBox("Please enter the maximum mark for this Aggregate.", MsgBoxStyle.Exclamation, "Maximum Aggregate")
                    txtMax.Focus()
                    Exit Sub
                End If
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fName=?, " & _
                                               "fMin=?, " & _
                                               "fMax=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fNote=? " & _
                                               "WHERE fNo= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fName", Trim(txtName.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fMin", CStr(Val(txtMin.Text)))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fMax", CStr(Val(txtMax.Text)))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))
            ElseIf cmbSelectOption.Text = "Marks Exchange" Then
                ' Marks Exchange updates the two score labels and rates for the row whose
                ' fAcademicYear matches the selected year; no fName is written.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fClassScoreLabel=?, " & _
                                               "fClassScoreRate=?, " & _
                                               "fExamScoreLabel=?, " & _
                                               "fExamScoreRate=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fNote=? " & _
                                               "WHERE fAcademicYear= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fClassScoreLabel", Trim(txtLabelA.Text))
                ' The NumericUpDown Value, not its Text, is converted to a string and stored.
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fClassScoreRate", CStr(numRateA.Value))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fExamScoreLabel", Trim(txtLabelB.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fExamScoreRate", CStr(numRateB.Value))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fAcademicYear", cmbAY.Text)
            ElseIf cmbSelectOption.Text = "Subject" Then
                ' Subject stores the aggregate combo's text as it is, without trimming or
                ' validation.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fName=?, " & _
                                               "fAggregate=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fNote=? " & _
                                               "WHERE fNo= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fName", Trim(txtName.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fAggregate", cmbAggregate.Text)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))
            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                ' The table picked here must match the one the existence SELECT used, which reads
                ' the same chkCustomNotice state.
                Dim table = "" 'default table is from the temp table tbapplicant notice 

                If chkCustomNotice.Checked = True Then
                    table = "tbNotice"
                Else
                    table = "tbApplicantNotice"
                End If

                ' The table name is joined into the SQL text because table names cannot be passed
                ' as parameters. It is always one of the two fixed literals above.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table & " SET fHeading=?, " & _
                                               "fBody=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fNote=? " & _
                                               "WHERE fID= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fHeading", Trim(txtAN_Heading.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fBody", Trim(txtAN_Body.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtAN_Note.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fID", Trim(txtAN_ID.Text))

            Else
                ' All remaining options share one shape: only name and note change, plus the audit
                ' columns, keyed by fNo.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  " & table_Option & " SET fName=?, " & _
                                               "fUserID=?, " & _
                                               "fCreatedDate=?, " & _
                                               "fCreatedTime=?, " & _
                                               "fNote=? " & _
                                               "WHERE fNo= ?"
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fName", Trim(txtName.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fUserID", fappuserid)
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedDate", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fCreatedTime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNote", Trim(txtNote.Text))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("fNo", Trim(txtIDNo.Text))
            End If

            ' Unlike Fill, ExecuteNonQuery does not open the connection, so it is opened just for
            ' this statement and closed right after. The affected-row count is not read; existence
            ' was settled by the SELECT.
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()
            v11DataAdapter.UpdateCommand.Parameters.Clear()
            ' The wording depends only on chkCustomNotice. When it is ticked, the notice message
            ' is shown whatever option was selected.
            If chkCustomNotice.Checked = True Then
                MsgBox("Notice successfully updated.", MsgBoxStyle.Information, "Update")
            Else
                MsgBox(cmbSelectOption.Text & " successfully updated.", MsgBoxStyle.Information, "Update")
            End If

            ' Logging runs only when floggingstatus is exactly "Yes", and only after the UPDATE
            ' succeeded.
            If floggingstatus = "Yes" Then
                Dim message = ""
                If chkCustomNotice.Checked = True Then
                    message = "Notice information updated successfully"
                Else
                    message = cmbSelectOption.Text & " information updated successfully"
                End If

                ' The shared InsertCommand is reused for the log row, so its parameters are
                ' cleared before the five positional values are added.
                Me.v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & _
                        "VALUES(? , ? , ? , ? , ?)"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("fuserid", fappuserid)
                ' The record number from txtIDNo is logged for every option, including Marks
                ' Exchange and Applicant Notice, which were located by other keys.
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("frecordid", Trim(txtIDNo.Text))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("factivity", message)
                ' Time and date are stored separately: the time as the current culture's short
                ' time text, and the date as the date part alone, converted with CStr.
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("ftime", GetCurrentServerDateTime.Value.ToShortTimeString)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("fdate", CStr(GetCurrentServerDateTime.Value.Date))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If
            ' Focus returns to the name box after a successful save, ready for the next edit.
            txtName.Focus()
        Catch ex As Exception
            ' The connection is closed only if the failure happened while it was open. Opening an
            ' already open OleDbConnection throws, so leaving it open would break the next click's
            ' Open.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            ' All three parameter collections are cleared because the exception may have come
            ' after parameters were added to any of them.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.UpdateCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.Parameters.Clear()
            ' The user sees only the exception message. Since no success message was reached, the
            ' UPDATE or the log insert did not finish.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Option")
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick or add a marital status through the list-of-values dialog, then selects
    ''' it in cmbMaritalStatus.
    ''' </summary>
    Private Sub cmdLookupMaritalStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupMaritalStatus.Click

        ' The shared lov_ fields are set before the dialog is created, because it gets its
        ' settings from them rather than from arguments.
        lov_type = "Marital Status"
        lov_Table = "tbMaritalStatus"
        lov_add = True
        Dim form As New me_LOV
        ' Any result other than OK, such as closing or cancelling, leaves the combo exactly as it
        ' was.
        If form.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Contains keeps the combo's item list free of duplicates. The Text assignment after the
        ' If selects the name whether it was already listed or just added.
        If cmbMaritalStatus.Items.Contains(lov_Name) Then

        Else
            cmbMaritalStatus.Items.Add(lov_Name)
        End If
        cmbMaritalStatus.Text = lov_Name
    End Sub

    ''' <summary>
    ''' Does the same as the marital status lookup, but for professions, using tbProfession and
    ''' cmbProfession.
    ''' </summary>
    Private Sub cmdLookupProfession_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupProfession.Click
        lov_type = "Profession"
        lov_Table = "tbProfession"
        lov_add = True
        Dim form As New me_LOV
        ' Only an OK result changes cmbProfession. The returned name is then read from the shared
        ' lov_Name.
        If form.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' An existing item is not added again. In either case the name becomes the combo's current
        ' text below.
        If cmbProfession.Items.Contains(lov_Name) Then

        Else
            cmbProfession.Items.Add(lov_Name)
        End If
        cmbProfession.Text = lov_Name
    End Sub


End Class
