''' <summary>
''' The program's globals: the signed-in user and rights, the lookup (me_LOV) values, and the values
''' that one form hands to another.
''' </summary>
Public Module FenririoSchooTime

    ' The database (an OLE DB connection string) and the signed-in user.
    Public appServer As String = ""
    Public fappuserid As String = ""
    Public fappusername As String = ""
    Public fappuserpass As String = ""
    Public fusergroup As String = ""
    Public floggingstatus As String = ""
    Public parent_No As String = ""
    Public monitorUserID As String = ""

    ' The user group's rights, "Yes" where granted (tbApplicationUserGroups, in column order).
    Public f_select_school, f_manage_school, f_manage_class, f_manage_term, f_manage_stud_info, f_view_stud_info As String
    Public f_view_stud_hist, f_enroll, f_disenroll, f_view_enroll, f_manage_assess, f_view_assess As String
    Public f_cipher_assess, f_report, f_users, f_user_groups, f_acct_manage, f_acct_view As String
    Public f_acct_transactions, f_gen_option, f_subject, f_grading, f_aggregate, f_desc As String

    ' Session lock, reset by each screen as it opens.
    Public locks As Integer
    Public [lock] As Boolean

    ' The dashboard.
    Public displayProfView As Boolean
    Public exit_rightnow As Boolean

    ' me_LOV: what to list, and the row chosen.
    Public lov_type As String = ""
    Public lov_Table As String = ""
    Public lov_add As Boolean
    Public lov_ID As String = ""
    Public lov_Name As String = ""
    Public lov_TermCode As String = ""
    Public lov_Stu_ID As String = ""
    Public lov_TCM As String = ""
    Public lov_teacherTC As String = ""
    Public lov_level, lov_session, lov_week, lov_teacheronduty, lov_termID As String
    Public obsTC, obsEN, obsSC As String
    ' The rows that matched the last search, for Back and Next.
    Public _recNo As Integer
    Public _studCache() As String
    Public _studTitle As String = ""

    ' Values handed between forms.
    Public sponsorStud_ID As String = ""
    Public remarkTitle As String = ""
    Public remarkMessage As String = ""
    Public tempPass As String = ""
    Public headee As String = ""
    Public run_rpt_string As String = ""
    Public term_summary_student_display As String = ""
    Public noOnRoll As Integer
    Public Const ZERO As Integer = 0
    Public term_code_timetable As String = ""
    Public isStudentEmployeeSBA As Integer
    Public checkin_id, checkin_name, checkin_pass As String
    Public att_status, att_status_reason As String
    Public bank_name, bank_account, bank_address As String

    ' Score entry and import.
    Public xsheet As String = ""
    Public xstud As Integer
    Public xtermcode, xsubjcode As String
    Public csfield, st_field As String
    Public subjNo As Integer
    Public subjTermCode, subjCode, subjCode_Value, subjName_Value As String
    Public subjClassScoreField, subjExamsScoreField, subjTotalField As String
    Public subjTotal As Double
    Public subjTeacherLoginID, subjTeacherName, subjTeacherRawPassword As String
    Public ex_ClassScore, ex_ExamsScore As Double
    Public classScore_title, examsScore_title, raw_cs_label, raw_es_label As String
    Public sba_xtermcode, sba_xsubjcode As String
    Public sba_subjNo As Integer
    Public sba_1_label, sba_2_label, sba_3_label, sba_4_label, sba_raw_es_label As String
    Public sba_1_limit, sba_2_limit, sba_3_limit, sba_4_limit, sba_es_limit, sba_total_limit As Double
    Public sba_1_total, sba_2_total, sba_3_total, sba_4_total, sba_es_total, sba_score_rate As Double

    ' Extra search parameters (frmMorePar, frmResultsMorePar).
    Public more_parameters As String = ""
    Public feyelenses, fleftie, fcomplexion, fm_status, fbatch, fnote As String
    Public fheight, fheight_to, fweight, fweight_to As Double
    Public fm_dob As New DateTimePicker
    Public fdob_go As Boolean
    Public ans_type, ans_duration, ans_paperno, ans_subjid, ans_AY, ans_Class, ans_Term As String
    Public ans_totalmarks As Double
    Public ans_date As New DateTimePicker

    ''' <summary>
    ''' Reads the signed-in user's group, then that group's rights by column position, as the
    ''' forms' own copies do.
    ''' </summary>
    Public Sub GetUserPriv()
        Using conn As New OleDb.OleDbConnection(appServer)
            Dim adapter As New OleDb.OleDbDataAdapter("SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?", conn)
            adapter.SelectCommand.Parameters.AddWithValue("@fappuserid", fappuserid)
            Dim users As New DataTable
            adapter.Fill(users)
            If users.Rows.Count = 1 Then fusergroup = Convert.ToString(users.Rows(0).Item(0))
            adapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
            adapter.SelectCommand.Parameters.Clear()
            adapter.SelectCommand.Parameters.AddWithValue("@fusergroup", fusergroup)
            Dim groups As New DataTable
            adapter.Fill(groups)
            If groups.Rows.Count = 1 Then
                Dim row As DataRow = groups.Rows(0)
                f_desc = Convert.ToString(row.Item(1))
                f_view_stud_info = Convert.ToString(row.Item(2))
                f_manage_stud_info = Convert.ToString(row.Item(3))
                f_view_stud_hist = Convert.ToString(row.Item(4))
                f_view_enroll = Convert.ToString(row.Item(5))
                f_enroll = Convert.ToString(row.Item(6))
                f_disenroll = Convert.ToString(row.Item(7))
                f_view_assess = Convert.ToString(row.Item(8))
                f_manage_assess = Convert.ToString(row.Item(9))
                f_cipher_assess = Convert.ToString(row.Item(10))
                f_report = Convert.ToString(row.Item(11))
                f_manage_school = Convert.ToString(row.Item(12))
                f_select_school = Convert.ToString(row.Item(13))
                f_manage_class = Convert.ToString(row.Item(14))
                f_manage_term = Convert.ToString(row.Item(15))
                f_gen_option = Convert.ToString(row.Item(16))
                f_aggregate = Convert.ToString(row.Item(17))
                f_grading = Convert.ToString(row.Item(18))
                f_subject = Convert.ToString(row.Item(19))
                f_users = Convert.ToString(row.Item(20))
                f_user_groups = Convert.ToString(row.Item(21))
                f_acct_view = Convert.ToString(row.Item(25))
                f_acct_manage = Convert.ToString(row.Item(26))
                f_acct_transactions = Convert.ToString(row.Item(27))
            End If
        End Using
    End Sub

    ''' <summary>Records what the signed-in user is doing in the user's tbUserMonitor row.</summary>
    Public Sub LogUserActivityInMonitor(ByVal activity As String)
        Using conn As New OleDb.OleDbConnection(appServer)
            Dim command As New OleDb.OleDbCommand("UPDATE tbUserMonitor SET fCurrentActivity = ? WHERE fUserID = ?", conn)
            command.Parameters.AddWithValue("@fCurrentActivity", If(activity, String.Empty))
            command.Parameters.AddWithValue("@fUserID", fappuserid)
            conn.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Shows a stored value in a list, adding it first where the list lacks it.</summary>
    Public Sub ShowItem(ByVal list As ComboBox, ByVal value As Object)
        Dim text As String = Convert.ToString(value)
        If list.Items.Contains(text) = False Then list.Items.Add(text)
        list.Text = text
    End Sub

    ''' <summary>A file name with every character that a file name may not hold replaced by "_".</summary>
    Public Function SafeFileName(ByVal name As String) As String
        For Each ch As Char In IO.Path.GetInvalidFileNameChars()
            name = name.Replace(ch, "_"c)
        Next
        Return name
    End Function

    Public Function isEmailField(ByVal emailAddress As String) As Boolean
        Dim validCheck As New System.Text.RegularExpressions.Regex("^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$")

        If validCheck.IsMatch(emailAddress) = True Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>The date and time now, for the records' stamps.</summary>
    Public Function GetCurrentServerDateTime() As Date?
        Return DateTime.Now
    End Function

End Module
