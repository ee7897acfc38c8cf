' Drives a report-selection form. A group radio button fills cmbSelectReport with that group's
' report names and shows the matching parameter panel. Choosing a report sets up panels and focus,
' or runs some student reports at once. Run empties the chosen report's staging tables, calls the
' Get* routines for that report, sets run_rpt_string and opens frmReport modally. Lookup buttons
' talk to the me_LOV dialog through shared fields: they set lov_type, lov_Table, lov_add (and
' lov_Stu_ID for term lists) before showing it, and read lov_ID, lov_Name or lov_TCM back only
' when it returns OK. Grade bands come from tbGradeScheme, and student pictures from tbStudent.
Imports System
Imports System.IO
Imports System.Data
Imports System.String
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tb* tables are read through appServer; the staging tables that myConnection empties and
    ''' fills are in the database My.Settings._tempDB names.
    ''' </summary>
    Private Sub frmRptPara_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = My.Settings._tempDB
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Closes the form without running a report.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the report chosen in cmbSelectReport: empties the staging tables its procedures only
    ''' append to, gathers its rows from my_table into my_rpt_table and shows its .rpt in frmReport.
    ''' </summary>
    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click
        ' Display names in the Accounts and Employee lists carry a two-space and \___ prefix.
        ' Stripping it gives the clean name, so "  \___ Payroll List" becomes "Payroll List". The
        ' clean name is used in messages and as the .rpt file name, while the Select Case below
        ' still matches the raw, prefixed text.
        Dim report As String = cmbSelectReport.Text.Replace("\___", "").Trim

        ' With the Results group active, a term code is required whatever report is chosen. The
        ' run stops here, before any table is touched, and focus moves to the term lookup button.
        ' This check comes before the empty-selection case, so it also fires when no report is
        ' chosen.
        If rdResults.Checked And txtre_termcode.Text = "" Then
            MsgBox("Select the term code to run " & report & ".", MsgBoxStyle.Information, "Term Code")
            cmdre_termcode.Focus()
            Exit Sub
        End If

        ' Each case assigns my_table and my_rpt_table before its own EmptyReportTables and Get*
        ' calls, so the routines of that case see the values for this report rather than for the
        ' previous run.
        Select Case cmbSelectReport.Text
            Case ""
                Exit Sub
            Case "List of Students"
                my_table = "tbStudent"
                my_rpt_table = "rptStudent"
                GetStudentList()
            Case "Maternal", "Paternal", "Guardian"
                ' Picks the sponsor source table from the cleaned name. "Maternal" gives tbMother,
                ' "Paternal" gives tbFather, and the remaining label of this case, "Guardian",
                ' gives tbGuardian. All three fill the same rptSponsor table.
                my_table = If(report = "Maternal", "tbMother", If(report = "Paternal", "tbFather", "tbGuardian"))
                my_rpt_table = "rptSponsor"
                EmptyReportTables(my_rpt_table)
                GetSponsor()
            Case "Enrollment"
                my_table = "tbEnrolledStudent"
                my_rpt_table = "rptEnrolledStudent"
                EmptyReportTables(my_rpt_table)
                GetEnrolledStudent()
            Case "Terminal Report"
                my_table = "tbTermResults"
                my_rpt_table = "rptTermResults"
                EmptyReportTables("rptMarksLabels", "rptTermDetails")
                GetTerminalReport()
                GetMarksLabels(noOnRoll)
                GetTermDetails()
            Case "Term Summary"
                my_table = "tbTermResults"
                my_rpt_table = "rptTermSummary"
                ' rptTermSubjects and rptTermDetails are also filled by Score Sheet, and
                ' rptTermDetails by Terminal Report. Each of those cases empties them again before
                ' refilling, so only this run's rows remain.
                EmptyReportTables(my_rpt_table, "rptTermSubjects", "rptTermDetails")
                GetTermSummary()
                GetTermSubjects()
                GetTermDetails()
            Case "Score Sheet"
                my_table = "tbEnrolledStudent"
                my_rpt_table = "rptStudentNames"
                EmptyReportTables(my_rpt_table, "rptTermSubjects", "rptTermDetails")
                GetStudentNames()
                GetTermSubjects()
                GetTermDetails()
            Case "Accounts Transactions"
                my_table = "tbTransaction"
                my_rpt_table = "rptTransactions"
                EmptyReportTables(my_rpt_table)
                ' Of the whole Accounts list, only this entry has data preparation. The due-fees,
                ' statement, bill, feeding and bus-fare entries all fall to Case Else.
                GetBaseAccounts()
            ' The case labels keep the two leading spaces and the \___ of the list item because
            ' cmbSelectReport.Text is compared raw. "  \___ Salary Structure" matches here, but
            ' "Salary Structure" would not.
            Case "  \___ Salary Structure"
                my_table = "tbSalaryStructure"
                my_rpt_table = "rptSalaryStructure"
                EmptyReportTables(my_rpt_table)
                GetEmployeeSalStr()
            Case "  \___ Payroll List"
                my_table = "tbPayroll"
                my_rpt_table = "rptPayroll"
                EmptyReportTables(my_rpt_table)
                GetPayRollList()
            ' Any report without a case only shows this message. This includes every student entry
            ' except List of Students and most employee entries. No staging table is emptied and
            ' frmReport is not opened.
            Case Else
                MsgBox("There is no data to prepare for " & report & ".", MsgBoxStyle.Information, "School Report")
                Exit Sub
        End Select

        ' The .rpt name comes from the cleaned report text, so "Term Summary" gives "Term
        ' Summary.rpt". It is assigned before frmReport is created, so it is already set when the
        ' dialog opens.
        run_rpt_string = report & ".rpt"
        ' ShowDialog blocks until the report window closes, so this handler only returns after the
        ' report has been viewed.
        Dim frmObj As New frmReport
        frmObj.ShowDialog()
    End Sub

    ''' <summary>Deletes the rows of staging tables written through v11Connection.</summary>
    Private Sub EmptyReportTables(ByVal ParamArray tables() As String)
        ' With no table names the loop does nothing. Each table gets its own open, delete and
        ' close cycle, so the connection is closed again between tables.
        Try
            For Each rptTable As String In tables
                v11DataAdapter.DeleteCommand.Parameters.Clear()
                ' The table name is joined into the SQL text, and callers pass only the fixed
                ' staging-table names from cmdRun_Click. Clearing Parameters first keeps
                ' parameters from an earlier use of the delete command off this statement.
                v11DataAdapter.DeleteCommand.CommandText = "DELETE * FROM " & rptTable
                v11Connection.Open()
                v11DataAdapter.DeleteCommand.ExecuteNonQuery()
                v11Connection.Close()
            Next
        Catch ex As Exception
            ' An error stops the loop at the failing table, so later tables in the list keep their
            ' rows. The connection is closed only if it was left open. The caller still goes on to
            ' its Get* routines after the message.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Empty Report Tables")
        End Try
    End Sub

    ''' <summary>The grade (tbGradeScheme.fNo) of the band from fMin to fMax that holds the score, or "".</summary>
    Private Function GetGrade(ByVal score As Double) As String
        Return GetGradeBand("fNo", score)
    End Function

    ''' <summary>The name of the grade band (tbGradeScheme.fName) that holds the score, or "".</summary>
    Private Function GetRemark(ByVal score As Double) As String
        Return GetGradeBand("fName", score)
    End Function

    ''' <summary>
    ''' Shared lookup behind GetGrade and GetRemark. It returns the given column of the
    ''' tbGradeScheme row whose band includes the score, with both ends inclusive: for a score of
    ''' 72, a band with fMin 70 and fMax 79 matches. OleDb binds ? placeholders by position, so the
    ''' two parameters are added in placeholder order and their names play no part. ExecuteScalar
    ''' returns the first column of the first row. Convert.ToString turns no match (Nothing) or a
    ''' DBNull into an empty string.
    ''' </summary>
    Private Function GetGradeBand(ByVal column As String, ByVal score As Double) As String
        Using conn As New OleDbConnection(appServer)
            ' column is joined into the SQL text, so it must be a column name; only fNo and fName
            ' are passed in.
            Dim command As New OleDbCommand("SELECT " & column & " FROM tbGradeScheme WHERE fMin <= ? AND fMax >= ?", conn)
            command.Parameters.AddWithValue("@fMin", score)
            command.Parameters.AddWithValue("@fMax", score)
            conn.Open()
            Return Convert.ToString(command.ExecuteScalar())
        End Using
    End Function

    ''' <summary>The month's short name, 1 giving "Jan", as ClearStudentParameters builds its date text.</summary>
    Private Function GetMonth(ByVal n As Integer) As String
        ' A fixed year with day 1 gives a valid date for each month from 1 to 12. An n outside
        ' that range makes the Date constructor throw ArgumentOutOfRangeException. The invariant
        ' culture keeps the abbreviation in English, so 3 gives "Mar" whatever the machine's
        ' culture is.
        Return New Date(2000, n, 1).ToString("MMM", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Resets the student filters on the List of Students panel: the code and name text box pairs,
    ''' the combo boxes, and both date ranges, which are set to span the server's current day.
    ''' </summary>
    Private Sub ClearStudentParameters()
        txtSt_No.Clear()
        txtSt_Allergies.Clear()
        txtSt_Allergies_Name.Clear()
        txtSt_BloodGroup.Clear()
        txtSt_City.Clear()
        txtSt_City_Name.Clear()
        txtSt_Country.Clear()
        txtSt_Country_Name.Clear()
        txtSt_District.Clear()
        txtSt_District_Name.Clear()
        txtSt_Health.Clear()
        txtSt_Health_Name.Clear()
        txtSt_Guardian.Clear()
        txtSt_Guardian_Name.Clear()
        txtSt_Maternal.Clear()
        txtSt_Maternal_Name.Clear()
        txtSt_Paternal.Clear()
        txtSt_Paternal_Name.Clear()
        txtSt_Person.Clear()
        txtSt_Person_Name.Clear()
        txtSt_City.Clear()
        txtSt_City_Name.Clear()
        txtSt_SpDiet.Clear()
        txtSt_SpDiet_Name.Clear()
        txtSt_Suburb.Clear()
        txtSt_Suburb_Name.Clear()
        txtSt_PrSch.Clear()
        txtSt_PrSch_Name.Clear()
        txtSt_Religion.Clear()
        txtSt_Religion_Name.Clear()

        cmbSt_RegAY.Text = ""
        cmbSt_Status.Text = ""
        cmbUserID.Text = ""
        cmbst_Sickler.Text = ""
        cmbSt_RegTerm.Text = ""
        cmbSt_Gender.Text = ""
        cmbSt_Region.Text = ""

        ' Each bound is written as text such as "5-Mar-<year> 12:00 AM" and converted to a Date
        ' when assigned to Value. The From side starts at midnight and the To side ends at 11:59
        ' PM of the server's day. The implicit conversion parses the text by the current culture's
        ' rules.
        dateFrom.Value = GetCurrentServerDateTime().Value.Day & "-" & GetMonth(GetCurrentServerDateTime().Value.Month) & "-" & GetCurrentServerDateTime().Value.Year & " " & "12:00 AM"
        dateTo.Value = GetCurrentServerDateTime().Value.Day & "-" & GetMonth(GetCurrentServerDateTime().Value.Month) & "-" & GetCurrentServerDateTime().Value.Year & " " & "11:59 PM"

        dateSt_RegDateFrom.Value = GetCurrentServerDateTime().Value.Day & "-" & GetMonth(GetCurrentServerDateTime().Value.Month) & "-" & GetCurrentServerDateTime().Value.Year & " " & "12:00 AM"
        dateSt_RegDateTo.Value = GetCurrentServerDateTime().Value.Day & "-" & GetMonth(GetCurrentServerDateTime().Value.Month) & "-" & GetCurrentServerDateTime().Value.Year & " " & "11:59 PM"
    End Sub

    ''' <summary>
    ''' Only the three sponsor reports have a lookup list here; for any other selected report the
    ''' button does nothing. lov_type and lov_Table tell me_LOV which list to show, and the chosen
    ''' ID and name are copied only when it returns OK.
    ''' </summary>
    Private Sub cmdsp_No_Click(sender As Object, e As EventArgs) Handles cmdsp_No.Click

        If cmbSelectReport.Text = "Paternal" Then
            lov_type = "Paternal"
            lov_Table = "tbFather"
        ElseIf cmbSelectReport.Text = "Maternal" Then
            lov_type = "Maternal"
            lov_Table = "tbMother"
        ElseIf cmbSelectReport.Text = "Guardian" Then
            lov_type = "Guardian"
            lov_Table = "tbGuardian"
        Else
            Exit Sub
        End If

        ' lov_add is False here, as in every lookup that fills text boxes. The lookups that fill
        ' combo boxes, further down, set it to True.
        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtsp_No.Text = lov_ID
        txtsp_Name.Text = lov_Name
    End Sub

    Private Sub cmdsp_MaritalStatus_Click(sender As Object, e As EventArgs) Handles cmdsp_MaritalStatus.Click
        lov_type = "Marital Status"
        lov_Table = "tbMaritalStatus"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtsp_MaritalStatus.Text = lov_ID
        txtsp_MaritalStatus_Name.Text = lov_Name
    End Sub

    Private Sub cmdsp_Profession_Click(sender As Object, e As EventArgs) Handles cmdsp_Profession.Click
        lov_type = "Profession"
        lov_Table = "tbProfession"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtsp_ProfessionID.Text = lov_ID
        txtsp_ProfessionID_Name.Text = lov_Name
    End Sub

    Private Sub cmdsp_Business_Click(sender As Object, e As EventArgs) Handles cmdsp_Business.Click
        lov_type = "Business"
        lov_Table = "tbBusiness"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtsp_BusinessID.Text = lov_ID
        txtsp_BusinessID_Name.Text = lov_Name
    End Sub

    ''' <summary>
    ''' Choosing a student also fills the enrollment term box from lov_TCM and shows the name and
    ''' picture. FindStudentPicture reads lov_ID, so it has to run after the dialog has set it.
    ''' </summary>
    Private Sub cmden_studNo_Click(sender As Object, e As EventArgs) Handles cmden_studNo.Click
        lov_type = "Student"
        lov_Table = "tbStudent"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txten_studNo.Text = lov_ID
        txten_termcode.Text = lov_TCM
        lblStudentNom.Text = lov_Name

        FindStudentPicture()
    End Sub
    ''' <summary>
    ''' Loads the selected student's picture into four picture boxes on different panels. The
    ''' student is looked up by the trimmed lov_ID rather than by a text box, so the picture follows
    ''' whatever lookup last set lov_ID.
    ''' </summary>
    Private Sub FindStudentPicture()
        Dim OleDbconn As New OleDb.OleDbConnection
        Try
            Dim ImageArray As Byte()
            OleDbconn.ConnectionString = appServer
            OleDbconn.Open()
            Dim tmpMS As New System.IO.MemoryStream
            ' The fpicturepath value is read below as a Byte array, not as text.
            Dim OleDbDatad As New OleDb.OleDbDataAdapter("SELECT fpicturepath FROM tbstudent " & _
            " WHERE fstudentno=?", OleDbconn)
            ' The single ? placeholder is bound by position. The ID is trimmed before the match.
            OleDbDatad.SelectCommand.Parameters.AddWithValue("@fstudentno", Strings.Trim(lov_ID))
            Dim datTable As New DataTable
            OleDbDatad.Fill(datTable) 'Fill the picture data into the datatable
            If datTable.Rows.Count > 0 Then
                ' The default image is shown first, so it stays in the four picture boxes when the
                ' row's picture is null. It is also used when no student row matches.
                studPic.Image = My.Resources.ContactsBIS
                pic_Stud.Image = My.Resources.ContactsBIS
                pic__stud.Image = My.Resources.ContactsBIS
                pic_ssstu.Image = My.Resources.ContactsBIS
                If Not IsDBNull(datTable.Rows(0)("fpicturepath")) Then
                    ImageArray = datTable.Rows(0)("fpicturepath")

                    ' The bytes are copied into one MemoryStream. Each picture box then gets its
                    ' own Image decoded from that same stream.
                    For Each b As Byte In ImageArray
                        tmpMS.WriteByte(b)
                    Next
                    studPic.Image = System.Drawing.Image.FromStream(tmpMS)
                    pic_Stud.Image = System.Drawing.Image.FromStream(tmpMS)
                    pic__stud.Image = System.Drawing.Image.FromStream(tmpMS)
                    pic_ssstu.Image = System.Drawing.Image.FromStream(tmpMS)
                End If
            Else
                studPic.Image = My.Resources.ContactsBIS
                pic_Stud.Image = My.Resources.ContactsBIS
                pic__stud.Image = My.Resources.ContactsBIS
                pic_ssstu.Image = My.Resources.ContactsBIS
            End If
            OleDbconn.Close()
        Catch ee As Exception
            ' Any failure closes the connection if it is open and reports the message. The picture
            ' boxes keep whatever image was last assigned to them before the error.
            If OleDbconn.State = ConnectionState.Open Then OleDbconn.Close()
            MsgBox(ee.Message, vbExclamation, "Finding Student Picture")
        End Try
    End Sub

    ''' <summary>
    ''' The student number in txten_studNo reaches me_LOV through lov_Stu_ID, together with the
    ''' "Student Class Terms" type. If no student has been chosen yet, the text is passed as it
    ''' stands, even when empty.
    ''' </summary>
    Private Sub cmden_termcode_Click(sender As Object, e As EventArgs) Handles cmden_termcode.Click
        lov_Stu_ID = txten_studNo.Text


        lov_add = False
        lov_type = "Student Class Terms"
        lov_Table = "tbEnrolledStudent"

        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txten_termcode.Text = lov_ID
    End Sub

    Private Sub cmdre_StudNo_Click(sender As Object, e As EventArgs) Handles cmdre_StudNo.Click
        lov_type = "Student"
        lov_Table = "tbStudent"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtre_StudNo.Text = lov_ID
        lblStudentName.Text = lov_Name
        txtre_termcode.Text = lov_TCM
        FindStudentPicture()
    End Sub

    ''' <summary>
    ''' Without a student, the list shows all terms from tbTerm. With a student, the student number
    ''' goes through lov_Stu_ID and the list type is "Student Class Terms" on tbEnrolledStudent. In
    ''' both branches the term box is written only on OK.
    ''' </summary>
    Private Sub cmdre_termcode_Click(sender As Object, e As EventArgs) Handles cmdre_termcode.Click
        If txtre_StudNo.Text = "" Then
            lov_add = False

            lov_type = "Term"
            lov_Table = "tbTerm"

            Dim frmObj As New me_LOV
            If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
            txtre_termcode.Text = lov_ID
        Else
            lov_Stu_ID = txtre_StudNo.Text
            lov_add = False

            lov_type = "Student Class Terms"
            lov_Table = "tbEnrolledStudent"

            Dim frmObj As New me_LOV
            If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
            txtre_termcode.Text = lov_ID
        End If
    End Sub

    ''' <summary>
    ''' Attitude, conduct and interest lookups store only the chosen name in their text boxes, not
    ''' its ID.
    ''' </summary>
    Private Sub cmdre_attitude_Click(sender As Object, e As EventArgs) Handles cmdre_attitude.Click
        lov_type = "Student Attitude"
        lov_Table = "tbStudentAttitude"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtre_attitude.Text = lov_Name
    End Sub

    Private Sub cmdre_conduct_Click(sender As Object, e As EventArgs) Handles cmdre_conduct.Click
        lov_type = "Student Conduct"
        lov_Table = "tbStudentConduct"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtre_conduct.Text = lov_Name
    End Sub

    Private Sub cmdre_interest_Click(sender As Object, e As EventArgs) Handles cmdre_interest.Click
        lov_type = "Subject Interest"
        lov_Table = "tbSubjectInterest"

        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtre_interest.Text = lov_Name
    End Sub

    ''' <summary>
    ''' remarkTitle is set before frmRemarks opens. remarkMessage is copied back however the dialog
    ''' closed, because the result of ShowDialog is not checked.
    ''' </summary>
    Private Sub cmdre_teacherremarks_Click(sender As Object, e As EventArgs) Handles cmdre_teacherremarks.Click
        remarkTitle = "Class Teacher's Remarks"
        lov_add = False
        Dim frmObj As New frmRemarks
        frmObj.ShowDialog()
        txtre_teacherremark.Text = remarkMessage
    End Sub

    Private Sub cmdre_headteacherremarks_Click(sender As Object, e As EventArgs) Handles cmdre_headteacherremarks.Click
        remarkTitle = "Head Teacher's Remarks"
        lov_add = False
        Dim frmObj As New frmRemarks
        frmObj.ShowDialog()
        txtre_headteacherremark.Text = remarkMessage
    End Sub

    ''' <summary>
    ''' Help text exists only for no selection and for the three results reports; any other report
    ''' shows nothing.
    ''' </summary>
    Private Sub cmdHelp_Click(sender As Object, e As EventArgs) Handles cmdHelp.Click
        If cmbSelectReport.Text = "" Then
            MsgBox("Select result report to run.", MsgBoxStyle.Information, "Select Result")
        ElseIf cmbSelectReport.Text = "Terminal Report" Then
            MsgBox("Select the parameters you want below to run Terminal Report.", MsgBoxStyle.Information, "Search parameter")
        ElseIf cmbSelectReport.Text = "Term Summary" Then
            MsgBox("You can only search by Term Code.", MsgBoxStyle.Information, "Search parameter")
        ElseIf cmbSelectReport.Text = "Score Sheet" Then
            MsgBox("You can only search by Term Code.", MsgBoxStyle.Information, "Search parameter")
        End If
    End Sub

    ''' <summary>
    ''' Resets the shared locks and lock values and hides both result panels before setting up the
    ''' panel for the chosen report. Term Summary and Score Sheet start at the term lookup, and Term
    ''' Summary also resets the student display to names. Other results reports start at the student
    ''' lookup.
    ''' </summary>
    Private Sub cmbSelectReport_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectReport.SelectedIndexChanged

        locks = 0
        lock = False

        panelResultSummary.Visible = False
        panelResultNoSummary.Visible = False
        lblResultCaption.Text = cmbSelectReport.Text
        If rdResults.Checked Then
            If cmbSelectReport.Text = "Term Summary" Then
                cmdre_termcode.Focus()
                panelResultSummary.Visible = True
                term_summary_student_display = "Name"
                panelResultNoSummary.Visible = False
            ElseIf cmbSelectReport.Text = "Score Sheet" Then
                panelResultNoSummary.Visible = True
                cmdre_termcode.Focus()
            Else
                cmdre_StudNo.Focus()
                panelResultNoSummary.Visible = True
            End If
        ElseIf rdSponsor.Checked Then
            ' Changing the sponsor report clears the chosen sponsor, so a number picked from one
            ' sponsor table is not carried over to another.
            txtsp_No.Clear()
            txtsp_Name.Clear()
        ElseIf rdStudent.Checked Then
            If cmbSelectReport.Text = "List of Students" Then
                ClearStudentParameters()
                cmdSt_No.Focus()
            Else
                ' Student reports other than List of Students have no parameter step here, so
                ' selecting one calls cmdRun_Click at once. That handler has no case for them and
                ' ends with its no-data message.
                cmdRun_Click(sender, e)
            End If
        End If

    End Sub
    ''' <summary>
    ''' CheckedChanged fires both when the button is checked and when it is unchecked. Only the
    ''' checked side rebuilds the report list, shows this group's panel and hides the other five.
    ''' lblStudentNom is cleared either way.
    ''' </summary>
    Private Sub rdStudent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdStudent.CheckedChanged
        If rdStudent.Checked Then
            selected_Report = "Student"
            cmbSelectReport.Items.Clear()
            cmbSelectReport.Items.Add("Registration Form")
            cmbSelectReport.Items.Add("Students")
            cmbSelectReport.Items.Add("List of Students")
            cmbSelectReport.Items.Add("Medical Report")
            cmbSelectReport.Items.Add("Applicant Notice")
            cmbSelectReport.Items.Add("Notice")

            panelStudent.Visible = True
            panelSponsor.Visible = False
            panelEnrollment.Visible = False
            panelResults.Visible = False
            panel_Accounts.Visible = False
            panelEmployee.Visible = False
            ' List of Students is the only student entry with a case in cmdRun_Click; the default
            ' text must match that item exactly.
            cmbSelectReport.Text = "List of Students"
        End If
        lblStudentNom.Text = ""

    End Sub

    Private Sub rdSponsor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdSponsor.CheckedChanged
        If rdSponsor.Checked Then
            selected_Report = "Sponsor"
            cmbSelectReport.Items.Clear()
            cmbSelectReport.Items.Add("Maternal")
            cmbSelectReport.Items.Add("Paternal")
            cmbSelectReport.Items.Add("Guardian")

            panelStudent.Visible = False
            panelSponsor.Visible = True
            panelEnrollment.Visible = False
            panelResults.Visible = False
            panel_Accounts.Visible = False
            panelEmployee.Visible = False
            cmbSelectReport.Text = "Maternal"
        End If
        lblStudentNom.Text = ""
    End Sub

    Private Sub rdEnrollment_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdEnrollment.CheckedChanged
        If rdEnrollment.Checked Then
            selected_Report = "Enrollment"
            cmbSelectReport.Items.Clear()
            cmbSelectReport.Items.Add("Enrollment")

            panelStudent.Visible = False
            panelSponsor.Visible = False
            panelEnrollment.Visible = True
            panelResults.Visible = False
            panel_Accounts.Visible = False
            panelEmployee.Visible = False
            cmbSelectReport.Text = "Enrollment"
        End If
        lblStudentNom.Text = ""
    End Sub

    Private Sub rdResults_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdResults.CheckedChanged
        If rdResults.Checked Then
            selected_Report = "Results"
            cmbSelectReport.Items.Clear()
            cmbSelectReport.Items.Add("Terminal Report")
            cmbSelectReport.Items.Add("Term Summary")
            cmbSelectReport.Items.Add("Score Sheet")

            panelStudent.Visible = False
            panelSponsor.Visible = False
            panelEnrollment.Visible = False
            panelResults.Visible = True
            panel_Accounts.Visible = False
            panelEmployee.Visible = False
            cmbSelectReport.Text = "Terminal Report"
        End If
        lblStudentNom.Text = ""
    End Sub
    ''' <summary>
    ''' The three display buttons store "Name", "ID" or "Enrollment" in the shared
    ''' term_summary_student_display. Only the checked side writes, so the newly checked button sets
    ''' the value.
    ''' </summary>
    Private Sub rdNames_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdNames.CheckedChanged
        If rdNames.Checked = True Then
            term_summary_student_display = "Name"
        End If
    End Sub
    Private Sub rdIDNumbers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIDNumbers.CheckedChanged
        If rdIDNumbers.Checked = True Then
            term_summary_student_display = "ID"
        End If
    End Sub
    Private Sub rdEnrollmentIDNumbers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdEnrollmentIDNumbers.CheckedChanged
        If rdEnrollmentIDNumbers.Checked = True Then
            term_summary_student_display = "Enrollment"
        End If
    End Sub
    Private Sub rdAccounts_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles rdAccounts.CheckedChanged
        If rdAccounts.Checked Then
            selected_Report = "Accounts"
            cmbSelectReport.Items.Clear()
            cmbSelectReport.Items.Add("Due Fees")
            ' Indented entries keep the two-space and \___ prefix. cmdRun_Click strips it for
            ' names and messages but matches it raw in its cases.
            cmbSelectReport.Items.Add("  \___ Due Fees by Term")
            cmbSelectReport.Items.Add("Fees Statement")
            cmbSelectReport.Items.Add("  \___ Fees Statement by Student")
            cmbSelectReport.Items.Add("  \___ Fees Statement by Term")
            cmbSelectReport.Items.Add("Student Bill")
            cmbSelectReport.Items.Add("  \___ Student Bill by Student")
            cmbSelectReport.Items.Add("  \___ Student Bill by Term")
            cmbSelectReport.Items.Add("Feeding")
            cmbSelectReport.Items.Add("  \___ Feeding by Student")
            cmbSelectReport.Items.Add("  \___ Feeding by Term")
            cmbSelectReport.Items.Add("  \___ Feeding by All")
            cmbSelectReport.Items.Add("Bus Fare")
            cmbSelectReport.Items.Add("  \___ Bus Fare by Student")
            cmbSelectReport.Items.Add("  \___ Bus Fare by Term")
            cmbSelectReport.Items.Add("  \___ Bus Fare by All")
            cmbSelectReport.Items.Add("Accounts Transactions")

            panelStudent.Visible = False
            panelSponsor.Visible = False
            panelEnrollment.Visible = False
            panelResults.Visible = False
            panelEmployee.Visible = False
            panel_Accounts.Visible = True
            ' The default repeats the two leading spaces and the \___ exactly, so it matches the
            ' list item.
            cmbSelectReport.Text = "  \___ Fees Statement by Student"

        End If
        lblStudentNom.Text = ""
    End Sub
    ''' <summary>
    ''' Choosing an account also resets the shared locks and lock values, as a report change does.
    ''' </summary>
    Private Sub cmdSelectAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectAccount.Click
        locks = 0
        lock = False
        lov_type = "Accounts"
        lov_Table = "tbAccount"
        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtAccountID.Text = lov_ID
        txtAccountName.Text = lov_Name
    End Sub
    ''' <summary>
    ''' Maps the three base account types to fixed IDs shown in lblBaseAccountID, so Liability gives
    ''' 1002. Any other text clears the label.
    ''' </summary>
    Private Sub cmbBaseAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBaseAccount.SelectedIndexChanged
        If cmbBaseAccount.Text = "Asset" Then
            lblBaseAccountID.Text = "1001"
        ElseIf cmbBaseAccount.Text = "Liability" Then
            lblBaseAccountID.Text = "1002"
        ElseIf cmbBaseAccount.Text = "Equity" Then
            lblBaseAccountID.Text = "1003"
        Else
            lblBaseAccountID.Text = ""
        End If
    End Sub
    Private Sub cmdaccStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdaccStudent.Click
        lov_type = "Student"
        lov_Table = "tbStudent"
        lov_add = False
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtacc_studentID.Text = lov_ID
        txtacc_TermCode.Text = lov_TCM
        lblStudentNom.Text = lov_Name
        FindStudentPicture()
    End Sub
    ''' <summary>
    ''' Same two-way term lookup as cmdre_termcode_Click: all terms when the accounts student box is
    ''' empty, otherwise that student's class terms.
    ''' </summary>
    Private Sub cmdaccTermCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdaccTermCode.Click
        If txtacc_studentID.Text = "" Then
            lov_add = False
            lov_type = "Term"
            lov_Table = "tbTerm"
            Dim frmObj As New me_LOV
            If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
            txtacc_TermCode.Text = lov_ID
        Else
            lov_Stu_ID = txtacc_studentID.Text
            lov_add = False

            lov_type = "Student Class Terms"
            lov_Table = "tbEnrolledStudent"

            Dim frmObj As New me_LOV
            If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
            txtacc_TermCode.Text = lov_ID
        End If
    End Sub
    ''' <summary>
    ''' Each picture shortcut only checks its group's radio button; the list and panel changes
    ''' happen in that button's CheckedChanged handler.
    ''' </summary>
    Private Sub picRecordTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRecordTransactions.Click
        rdAccounts.Checked = True
    End Sub
    Private Sub picAssess__Click(sender As Object, e As EventArgs) Handles picAssess_.Click
        rdResults.Checked = True
    End Sub
    Private Sub picEnrol__Click(sender As Object, e As EventArgs) Handles picEnrol_.Click
        rdEnrollment.Checked = True
    End Sub
    Private Sub picSponsor_Click(sender As Object, e As EventArgs) Handles picSponsor.Click
        rdSponsor.Checked = True
    End Sub

    Private Sub picStudent_Click(sender As Object, e As EventArgs) Handles picStudent.Click
        rdStudent.Checked = True
    End Sub

    Private Sub picEmployee_Click(sender As Object, e As EventArgs) Handles picEmployee.Click
        rdEmployees.Checked = True
    End Sub
    Private Sub rdEmployees_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles rdEmployees.CheckedChanged
        If rdEmployees.Checked Then
            selected_Report = "Employee"
            cmbSelectReport.Items.Clear()
            cmbSelectReport.Items.Add("Payroll")
            cmbSelectReport.Items.Add("  \___ Payslip")
            cmbSelectReport.Items.Add("  \___ Payroll List")
            cmbSelectReport.Items.Add("Salary Items")
            cmbSelectReport.Items.Add("Employee")
            cmbSelectReport.Items.Add("  \___ Salary Structure")
            cmbSelectReport.Items.Add("  \___ Salary Item")
            cmbSelectReport.Items.Add("  \___ List of Employee")

            panelStudent.Visible = False
            panelSponsor.Visible = False
            panelEnrollment.Visible = False
            panelResults.Visible = False
            panel_Accounts.Visible = False
            panelEmployee.Visible = True
            ' Only Payroll List and Salary Structure have cases in cmdRun_Click. The other
            ' employee entries, including this default, end at its no-data message.
            cmbSelectReport.Text = "  \___ List of Employee"
        End If
        lblStudentNom.Text = ""
    End Sub
    ''' <summary>
    ''' These lookups set lov_add to True and put the chosen name into a combo box. The Contains
    ''' check stops the same name being added twice, and the text is set either way, so an existing
    ''' item is simply selected.
    ''' </summary>
    Private Sub cmdMaritalStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMaritalStatus.Click

        lov_type = "Marital Status"
        lov_Table = "tbMaritalStatus"
        lov_add = True
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbMaritalStatus.Items.Contains(lov_Name) Then
            'Do not do anything.
        Else
            cmbMaritalStatus.Items.Add(lov_Name)
        End If
        cmbMaritalStatus.Text = lov_Name
    End Sub

    Private Sub cmdReligion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReligion.Click

        lov_type = "Religion"
        lov_Table = "tbReligion"
        lov_add = True
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbReligion.Items.Contains(lov_Name) Then
            'Do not do anything.
        Else
            cmbReligion.Items.Add(lov_Name)
        End If
        cmbReligion.Text = lov_Name
    End Sub
    Private Sub cmdEmpType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmpType.Click

        lov_type = "Employee Type"
        lov_Table = "tbEmployeeType"
        lov_add = True
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbEmpType.Items.Contains(lov_Name) Then
            'Do not do anything.
        Else
            cmbEmpType.Items.Add(lov_Name)
        End If
        cmbEmpType.Text = lov_Name
    End Sub
    Private Sub cmdInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInterest.Click

        lov_type = "Subject Interest"
        lov_Table = "tbSubjectInterest"
        lov_add = True
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbInterest.Items.Contains(lov_Name) Then
            'Do not do anything.
        Else
            cmbInterest.Items.Add(lov_Name)
        End If
        cmbInterest.Text = lov_Name
    End Sub
    Private Sub cmdLookupNationality_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupNationality.Click

        lov_type = "Nationality"
        ' The order of these assignments does not matter, as long as all of them come before
        ' me_LOV is created.
        lov_add = True

        lov_Table = "tbNationality"
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbNationality.Items.Contains(lov_Name) Then
            'Do not do anything.
        Else
            cmbNationality.Items.Add(lov_Name)
        End If
        cmbNationality.Text = lov_Name
    End Sub
    Private Sub cmdSuburb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuburb.Click

        lov_type = "Suburb"
        lov_Table = "tbSuburb"
        lov_add = True
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbSuburb.Items.Contains(lov_Name) Then
            'Do not do anything.
        Else
            cmbSuburb.Items.Add(lov_Name)
        End If
        cmbSuburb.Text = lov_Name
    End Sub
    ''' <summary>
    ''' Shows the employee name in lblStudentNom, the same label the student lookups use, then loads
    ''' the picture for the chosen employee.
    ''' </summary>
    Private Sub cmdEmpID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmpID.Click

        lov_add = False
        lov_type = "Employees"
        lov_Table = "tbEmployee"
        Dim frmObj As New me_LOV
        If frmObj.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtEmpID.Text = lov_ID
        lblStudentNom.Text = lov_Name
        FindEmployeePicture()
    End Sub

End Class
