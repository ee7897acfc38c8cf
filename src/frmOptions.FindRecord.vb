' Looks up one options record for whichever category is chosen in cmbSelectOption and copies its
' columns into the form's controls. A single click handler first checks the user's privileges and
' then requires a key: the ID box for most categories, the academic year for Marks Exchange, or a
' dedicated ID box for notices and term dates. It then rebuilds the shared v11DataAdapter query,
' fills v11DataSet and maps the columns of the one returned row onto controls by position. Every
' outcome other than exactly one row clears the fields. Sponsor categories then also trigger
' SearchForSponsorStudents.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Data.OleDb

Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

#Region " Finding... "

    ''' <summary>
    ''' Runs the whole lookup in order: access checks, key checks, query, then display. Any early
    ''' Exit Sub leaves the controls as they were unless that branch clears them itself.
    ''' </summary>
    Private Sub cmdFind_Click(sender As System.Object, e As System.EventArgs) Handles cmdFind.Click
        'initialize
        locks = 0 : lock = False

        '===================================MONITOR ACCESS LEVELS===================================
        If parent_No <> "" Then
            If cmbSelectOption.Text = "Maternal" Then
                ' The trimmed ID must equal the uppercased fAppUserID, so a parent can only open
                ' the sponsor record whose ID matches their own login ID.
                If Trim(txtIDNo.Text) <> fAppUserID.ToUpper Then
                    MsgBox("This student is not your ward. Please, verify the name of your wards from the school authorities.", MsgBoxStyle.Exclamation, "Parent's Ward")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Paternal" Then
                If Trim(txtIDNo.Text) <> fAppUserID.ToUpper Then
                    MsgBox("This student is not your ward. Please, verify the name of your wards from the school authorities.", MsgBoxStyle.Exclamation, "Parent's Ward")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Guardian" Then
                If Trim(txtIDNo.Text) <> fAppUserID.ToUpper Then
                    MsgBox("This student is not your ward. Please, verify the name of your wards from the school authorities.", MsgBoxStyle.Exclamation, "Parent's Ward")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Aggregate Scheme" Then
                ' Aggregate Scheme, Grade Scheme and Subject each have their own flag, and only
                ' the exact string "Yes" grants access.
                If f_Aggregate <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Grade Scheme" Then
                If f_Grading <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Subject" Then
                If f_Subject <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf f_Gen_Option <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
        Else
            ' Same checks as the parent branch, minus the ward-ID test, so sponsor categories here
            ' need f_Gen_Option.
            If cmbSelectOption.Text = "Aggregate Scheme" Then
                If f_Aggregate <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Grade Scheme" Then
                If f_Grading <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Subject" Then
                If f_Subject <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub
                End If
            ElseIf f_Gen_Option <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
        End If
        '===================================ENDOF MONITOR ACCESS LEVELS===================================

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Try
            ' With no category there is no table to query, so the handler stops without touching
            ' any field.
            If cmbSelectOption.Text = "" Then Exit Sub
            ' Marks Exchange is keyed by academic year rather than by record number, so an empty
            ' year clears everything and stops.
            If cmbSelectOption.Text = "Marks Exchange" Then
                If cmbAY.Text = "" Then ClearAllFields() : Exit Sub
            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                ' Notices keep their own ID and text boxes, so only those three texts are blanked
                ' here, not ClearAllFields.
                If txtAN_ID.Text = "" Then
                    txtAN_Heading.Text = ""
                    txtAN_Body.Text = ""
                    txtAN_Note.Text = ""
                    Exit Sub
                End If
            ElseIf cmbSelectOption.Text = "Term Dates" Then
                ' Term dates use their own controls; an empty ID resets the combos to blank and
                ' every date picker to the current moment.
                If txtTermDatesID.Text = "" Then
                    cmbAcademicYear.Text = ""
                    cmbTerm.Text = ""
                    cmbTermDays.Text = ""
                    cmbMidTermDays.Text = ""
                    cmbHolidays.Text = ""
                    cmbNoWeeks.Text = ""
                    dateTermEnd.Value = Now
                    dateTermStart.Value = Now
                    dateMidTermStart.Value = Now
                    dateNextTerm.Value = Now
                    Exit Sub
                End If
            ElseIf txtIDNo.Text = "" Then
                ClearAllFields() : Exit Sub
            End If

            ' Reset drops earlier tables so Tables(0) below is the result of this query, not a
            ' leftover from a previous search.
            v11DataSet.Reset()
            ' The adapter is shared, so parameters from a previous query are removed before new
            ' ones are added.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            If cmbSelectOption.Text = "Marks Exchange" Then
                ' OleDb binds ? placeholders by position, so the single parameter added next fills
                ' it whatever its name; table_Option supplies the table name.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & table_Option & " WHERE fAcademicYear= ?"
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fAcademicYear", Trim(cmbAY.Text))
            ElseIf cmbSelectOption.Text = "Term Dates" Then
                ' No parameter is used here: Val reads the leading number from the ID text, so
                ' "12" gives 12 and "7x" gives 7.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbTermDates WHERE fNo= " & Val(txtTermDatesID.Text)
            ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                Dim table As String = ""
                ' The checkbox picks which of two notice tables is searched; both are keyed by
                ' fID.
                If chkCustomNotice.Checked = True Then
                    table = "tbNotice"
                Else
                    table = "tbApplicantNotice"
                End If
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & table & " WHERE fID= ?"
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fID", Trim(txtAN_ID.Text))
            Else
                ' Default path for sponsor, scheme, subject and other option tables, keyed by fNo
                ' from txtIDNo.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & table_Option & " WHERE fNo= ?"
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fNo", Trim(txtIDNo.Text))
            End If
            ' Fill runs the query built above and loads the rows into v11DataSet.
            v11DataAdapter.Fill(v11DataSet)
            ' Cleared again so no parameter stays attached to the shared command after this
            ' lookup.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' Only one table is ever produced because the dataset was reset before the single
            ' Fill.
            Dim tb1 As DataTable : tb1 = v11DataSet.Tables(0)
            ' Exactly one row is required; no match or duplicate matches (for example two rows for
            ' the same academic year) fall to the clearing branch.
            If tb1.Rows.Count = 1 Then
                ' Columns are read by position from SELECT *, so column 0, the key, is skipped and
                ' the mapping depends on each table's column order.
                If cmbSelectOption.Text = "Paternal" Then
                    txtName.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(2))
                    cmbGender.Text = Convert.ToString(tb1.Rows(0)(3))
                    cmbMaritalStatus.Text = Convert.ToString(tb1.Rows(0)(4))
                    cmbProfession.Text = Convert.ToString(tb1.Rows(0)(5))
                    txtPlaceWork.Text = Convert.ToString(tb1.Rows(0)(6))
                    cmbBusiness.Text = Convert.ToString(tb1.Rows(0)(7))
                    txtPlaceBusiness.Text = Convert.ToString(tb1.Rows(0)(8))
                    txtContact.Text = Convert.ToString(tb1.Rows(0)(9))
                    txtResidential.Text = Convert.ToString(tb1.Rows(0)(10))
                    txtPostal.Text = Convert.ToString(tb1.Rows(0)(11))
                    txtEmail.Text = Convert.ToString(tb1.Rows(0)(12))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(13))
                    ' Convert.ToString turns a null column into an empty string, but
                    ' Convert.ToDateTime throws on null, so a missing date lands in the Catch
                    ' below.
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(14))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(15))
                ElseIf cmbSelectOption.Text = "Maternal" Then
                    txtName.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(2))
                    cmbGender.Text = Convert.ToString(tb1.Rows(0)(3))
                    cmbMaritalStatus.Text = Convert.ToString(tb1.Rows(0)(4))
                    cmbProfession.Text = Convert.ToString(tb1.Rows(0)(5))
                    txtPlaceWork.Text = Convert.ToString(tb1.Rows(0)(6))
                    cmbBusiness.Text = Convert.ToString(tb1.Rows(0)(7))
                    txtPlaceBusiness.Text = Convert.ToString(tb1.Rows(0)(8))
                    txtContact.Text = Convert.ToString(tb1.Rows(0)(9))
                    txtResidential.Text = Convert.ToString(tb1.Rows(0)(10))
                    txtPostal.Text = Convert.ToString(tb1.Rows(0)(11))
                    txtEmail.Text = Convert.ToString(tb1.Rows(0)(12))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(13))
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(14))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(15))
                ElseIf cmbSelectOption.Text = "Guardian" Then
                    txtName.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(2))
                    cmbGender.Text = Convert.ToString(tb1.Rows(0)(3))
                    cmbMaritalStatus.Text = Convert.ToString(tb1.Rows(0)(4))
                    cmbProfession.Text = Convert.ToString(tb1.Rows(0)(5))
                    txtPlaceWork.Text = Convert.ToString(tb1.Rows(0)(6))
                    cmbBusiness.Text = Convert.ToString(tb1.Rows(0)(7))
                    txtPlaceBusiness.Text = Convert.ToString(tb1.Rows(0)(8))
                    txtContact.Text = Convert.ToString(tb1.Rows(0)(9))
                    txtResidential.Text = Convert.ToString(tb1.Rows(0)(10))
                    txtPostal.Text = Convert.ToString(tb1.Rows(0)(11))
                    txtEmail.Text = Convert.ToString(tb1.Rows(0)(12))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(13))
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(14))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(15))
                ElseIf cmbSelectOption.Text = "Term Dates" Then
                    cmbAcademicYear.Text = Convert.ToString(tb1.Rows(0)(1))
                    cmbTerm.Text = Convert.ToString(tb1.Rows(0)(2))
                    dateTermStart.Value = Convert.ToDateTime(tb1.Rows(0)(3))
                    dateTermEnd.Value = Convert.ToDateTime(tb1.Rows(0)(4))
                    ' The Int16 result is assigned to Text and converted back to a string, so a
                    ' stored 60 shows as "60"; a fractional number is rounded and a value beyond
                    ' Int16 throws.
                    cmbTermDays.Text = Convert.ToInt16(tb1.Rows(0)(5))
                    dateMidTermStart.Value = Convert.ToDateTime(tb1.Rows(0)(6))
                    cmbMidTermDays.Text = Convert.ToInt16(tb1.Rows(0)(7))
                    cmbHolidays.Text = Convert.ToInt16(tb1.Rows(0)(8))
                    cmbNoWeeks.Text = Convert.ToInt16(tb1.Rows(0)(9))
                    dateNextTerm.Value = Convert.ToDateTime(tb1.Rows(0)(10))
                    txtU.Text = Convert.ToString(tb1.Rows(0)(11))
                    dateC.Value = Convert.ToDateTime(tb1.Rows(0)(12))
                    TimeC.Value = Convert.ToDateTime(tb1.Rows(0)(13))
                ElseIf cmbSelectOption.Text = "Grade Scheme" Then
                    txtName.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(2))
                    txtMin.Text = Convert.ToString(tb1.Rows(0)(3))
                    txtMax.Text = Convert.ToString(tb1.Rows(0)(4))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(5))
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(6))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(7))
                ElseIf cmbSelectOption.Text = "Applicant Notice" Then
                    txtAN_Heading.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtAN_Body.Text = Convert.ToString(tb1.Rows(0)(2))
                    txtAN_Note.Text = Convert.ToString(tb1.Rows(0)(3))
                    txtU.Text = Convert.ToString(tb1.Rows(0)(4))
                    dateC.Value = Convert.ToDateTime(tb1.Rows(0)(5))
                    TimeC.Value = Convert.ToDateTime(tb1.Rows(0)(6))
                ElseIf cmbSelectOption.Text = "Marks Exchange" Then
                    txtLabelA.Text = Convert.ToString(tb1.Rows(0)(1))
                    ' The Double is converted to the control's Decimal Value; a rate outside the
                    ' control's Minimum and Maximum throws and is reported by the Catch.
                    numRateA.Value = Convert.ToDouble(tb1.Rows(0)(2))
                    txtLabelB.Text = Convert.ToString(tb1.Rows(0)(3))
                    numRateB.Value = Convert.ToDouble(tb1.Rows(0)(4))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(5))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(6))
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(7))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(8))
                ElseIf cmbSelectOption.Text = "Aggregate Scheme" Then
                    txtName.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(2))
                    txtMin.Text = Convert.ToString(tb1.Rows(0)(3))
                    txtMax.Text = Convert.ToString(tb1.Rows(0)(4))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(5))
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(6))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(7))
                ElseIf cmbSelectOption.Text = "Subject" Then
                    txtName.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(2))
                    cmbAggregate.Text = Convert.ToString(tb1.Rows(0)(3))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(4))
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(5))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(6))
                Else
                    txtName.Text = Convert.ToString(tb1.Rows(0)(1))
                    txtNote.Text = Convert.ToString(tb1.Rows(0)(2))
                    txtUserID.Text = Convert.ToString(tb1.Rows(0)(3))
                    dateCreated.Value = Convert.ToDateTime(tb1.Rows(0)(4))
                    TimeCreated.Value = Convert.ToDateTime(tb1.Rows(0)(5))
                End If
            Else
                ' Zero or several rows: the form is cleared, and the notice texts are blanked here
                ' separately.
                ClearAllFields()
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''SPECIAL SECTION'''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'SPECIAL CLEAR SECTION FOR NOTICES
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                txtAN_Heading.Text = "" : txtAN_Body.Text = "" : txtAN_Note.Text = ""
            End If

            ' Focus moves to the name box after both the found and the cleared paths.
            txtName.Focus()
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
            If cmbSelectOption.Text = "Paternal" OrElse cmbSelectOption.Text = "Maternal" OrElse _
               cmbSelectOption.Text = "Guardian" Then
                ' Runs for sponsor categories whether or not a row was found, and only after the
                ' form has been filled or cleared.
                SearchForSponsorStudents()
            End If
            '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~

        Catch ex As Exception
            ' The shared connection is closed if the failure left it open, so the next lookup
            ' starts from a closed state; the message is then shown and the fields keep whatever
            ' values had been written before the error.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find")

        End Try
    End Sub

#End Region

End Class
