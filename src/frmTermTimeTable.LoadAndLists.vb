' Fills the timetable form's lookup lists on load and shows the stored details of whichever term
' code is chosen. Load sets both connection strings, reads the current academic year and term into
' curAY and curTerm, and uses them to filter the term-code list before the other combos are filled
' from their lookup tables. Choosing a term code runs three lookups that fill the class fields,
' the timetable grid and the twelve subject slots. Every query except the grid's goes through the
' shared v11DataAdapter and v11DataSet: each one resets the dataset, sets its own command text and
' clears its parameters, so each call overwrites the one before. The grid uses myDataAdapter and a
' new DataSet, so later resets of v11DataSet leave its binding alone.
Imports System.Data.OleDb

Partial Public Class frmTermTimeTable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the whole tbTerm row for the chosen term code and copies fixed column positions into
    ''' the form: column 10 into the subject count, 11–22 into cmbS1–cmbS12, 23–34 into
    ''' txtS1–txtS12, and 44–55 as flags for chk1–chk12. Because the query is SELECT *, these
    ''' positions depend on the column order of tbTerm.
    ''' </summary>
    Private Sub FindTermSubjects()
        Dim JDv11DataSet As System.Data.DataSet
        Dim JDv11DataTable As System.Data.DataTable
        Dim JDv11DataRow As System.Data.DataRow
        Dim JDno_results As Integer

        ' Reset drops the tables of the previous query, so Tables(0) below holds only this query's
        ' rows.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbTerm WHERE fTermCode= ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        ' OLE DB binds the ? placeholder by position, so the parameter name is only a label.
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet)
        ' Clearing after the fill keeps this value from being sent with later queries that set
        ' only their command text, such as the one in GET_USER.
        v11DataAdapter.SelectCommand.Parameters.Clear()
        JDv11DataSet = v11DataSet
        JDv11DataTable = v11DataSet.Tables(0)
        JDno_results = JDv11DataTable.Rows.Count
        ' Zero rows and duplicate rows both take the Else branch, which clears the fields rather
        ' than choosing one row.
        If JDno_results = 1 Then
            Dim s1, s2, s3, s4, s5, s6, s7, s8, s9, s10 As String
            Dim s11, s12 As String
            Dim n1, n2, n3, n4, n5, n6, n7, n8, n9, n10 As String
            Dim n11, n12 As String
            s1 = "" : s2 = "" : s3 = "" : s4 = "" : s5 = "" : s6 = "" : s7 = "" : s8 = "" : s9 = "" : s10 = "" : s11 = "" : s12 = ""
            n1 = "" : n2 = "" : n3 = "" : n4 = "" : n5 = "" : n6 = "" : n7 = "" : n8 = "" : n9 = "" : n10 = "" : n11 = "" : n12 = ""

            ' The value passes through Int16 and then Integer before being assigned to Text, so a
            ' stored 7 shows as "7". A DBNull or out-of-range value raises an exception here, and
            ' nothing in this method catches it.
            cmbNoSubjects.Text = CInt(Convert.ToInt16(JDv11DataTable.Rows(0).Item(10)))
            ' Convert.ToString turns DBNull into an empty string, so an unset subject slot shows
            ' blank.
            cmbS1.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(11))
            cmbS2.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(12))
            cmbS3.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(13))
            cmbS4.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(14))
            cmbS5.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(15))
            cmbS6.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(16))
            cmbS7.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(17))
            cmbS8.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(18))
            cmbS9.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(19))
            cmbS10.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(20))
            cmbS11.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(21))
            cmbS12.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(22))

            txtS1.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(23))
            txtS2.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(24))
            txtS3.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(25))
            txtS4.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(26))
            txtS5.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(27))
            txtS6.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(28))
            txtS7.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(29))
            txtS8.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(30))
            txtS9.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(31))
            txtS10.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(32))
            txtS11.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(33))
            txtS12.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(34))

            s1 = Convert.ToString(JDv11DataTable.Rows(0).Item(44))
            s2 = Convert.ToString(JDv11DataTable.Rows(0).Item(45))
            s3 = Convert.ToString(JDv11DataTable.Rows(0).Item(46))
            s4 = Convert.ToString(JDv11DataTable.Rows(0).Item(47))
            s5 = Convert.ToString(JDv11DataTable.Rows(0).Item(48))
            s6 = Convert.ToString(JDv11DataTable.Rows(0).Item(49))
            s7 = Convert.ToString(JDv11DataTable.Rows(0).Item(50))
            s8 = Convert.ToString(JDv11DataTable.Rows(0).Item(51))
            s9 = Convert.ToString(JDv11DataTable.Rows(0).Item(52))
            s10 = Convert.ToString(JDv11DataTable.Rows(0).Item(53))
            s11 = Convert.ToString(JDv11DataTable.Rows(0).Item(54))
            s12 = Convert.ToString(JDv11DataTable.Rows(0).Item(55))

            ' A box is checked only when its column holds exactly the text Yes. Any other value,
            ' including blank, leaves it unchecked.
            If s1 = "Yes" Then chk1.Checked = True Else chk1.Checked = False
            If s2 = "Yes" Then chk2.Checked = True Else chk2.Checked = False
            If s3 = "Yes" Then chk3.Checked = True Else chk3.Checked = False
            If s4 = "Yes" Then chk4.Checked = True Else chk4.Checked = False
            If s5 = "Yes" Then chk5.Checked = True Else chk5.Checked = False
            If s6 = "Yes" Then chk6.Checked = True Else chk6.Checked = False
            If s7 = "Yes" Then chk7.Checked = True Else chk7.Checked = False
            If s8 = "Yes" Then chk8.Checked = True Else chk8.Checked = False
            If s9 = "Yes" Then chk9.Checked = True Else chk9.Checked = False
            If s10 = "Yes" Then chk10.Checked = True Else chk10.Checked = False
            If s11 = "Yes" Then chk11.Checked = True Else chk11.Checked = False
            If s12 = "Yes" Then chk12.Checked = True Else chk12.Checked = False
        Else
            ' This branch resets every control the success branch fills, so values from a
            ' previously chosen term do not remain on screen.
            cmbNoSubjects.Text = ""
            cmbS1.Text = ""
            cmbS2.Text = ""
            cmbS3.Text = ""
            cmbS4.Text = ""
            cmbS5.Text = ""
            cmbS6.Text = ""
            cmbS7.Text = ""
            cmbS8.Text = ""
            cmbS9.Text = ""
            cmbS10.Text = ""
            cmbS11.Text = ""
            cmbS12.Text = ""

            txtS1.Text = ""
            txtS2.Text = ""
            txtS3.Text = ""
            txtS4.Text = ""
            txtS5.Text = ""
            txtS6.Text = ""
            txtS7.Text = ""
            txtS8.Text = ""
            txtS9.Text = ""
            txtS10.Text = ""
            txtS11.Text = ""
            txtS12.Text = ""

            chk1.Checked = False
            chk2.Checked = False
            chk3.Checked = False
            chk4.Checked = False
            chk5.Checked = False
            chk6.Checked = False
            chk7.Checked = False
            chk8.Checked = False
            chk9.Checked = False
            chk10.Checked = False
            chk11.Checked = False
            chk12.Checked = False
        End If


    End Sub
    ''' <summary>
    ''' Runs two lookups in a chain. The tbTerm row gives the class code, the start date and the
    ''' term, and that class code then selects the tbClass row for the class name, class master,
    ''' academic year and alias. When the term lookup fails, the second query still runs with the
    ''' initial empty class code, and the class fields are filled only if exactly one tbClass row
    ''' matches it.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        Dim JDclass_code As String = ""
        Dim JDv11DataSet As System.Data.DataSet
        Dim JDv11DataTable As System.Data.DataTable
        Dim JDv11DataRow As System.Data.DataRow
        Dim JDno_results As Integer
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        JDv11DataSet = v11DataSet
        JDv11DataTable = v11DataSet.Tables(0)
        JDno_results = JDv11DataTable.Rows.Count
        If JDno_results = 1 Then
            JDclass_code = Convert.ToString(JDv11DataTable.Rows(0).Item(0))
            ' A DBNull start date cannot be converted to a DateTime and raises an exception here.
            dateStartTerm.Value = Convert.ToDateTime(JDv11DataTable.Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(2))
        Else
            ' With no single term row, the date picker falls back to the Value of
            ' GetCurrentServerDateTime's result.
            dateStartTerm.Value = GetCurrentServerDateTime().Value
            cmbTerm.Text = ""
        End If

        ' This Reset discards the term row, so the class code must be copied into JDclass_code
        ' before this point.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fClassMaster,fAcademicYear,fAlias FROM tbClass WHERE fClassCode=?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fClassCode", JDclass_code)
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        JDv11DataSet = v11DataSet
        JDv11DataTable = v11DataSet.Tables(0)
        JDno_results = JDv11DataTable.Rows.Count
        If JDno_results = 1 Then
            cmbClass.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(0))
            ' The class master from tbClass is shown in txtStudentCordinator.
            txtStudentCordinator.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(1))
            cmbAcademicYear.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(2))
            cmbAlias.Text = Convert.ToString(JDv11DataTable.Rows(0).Item(3))
        Else
            cmbClass.Text = ""
            txtStudentCordinator.Text = ""
            cmbAcademicYear.Text = ""
            cmbAlias.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Adds a blank entry and then each distinct user name from tbApplicationUsers to
    ''' cmbClassMaster. The list is not cleared first, so each call appends to what is already
    ''' there; in this code only Load calls it.
    ''' </summary>
    Private Sub GET_USER()
        Dim JDv11DataSet As System.Data.DataSet
        Dim JDv11DataTable As System.Data.DataTable
        Dim JDv11DataRow As System.Data.DataRow
        Dim JDno_results As Integer
        Dim I As Integer

        v11DataSet.Reset()
        ' No parameters are added here, because the command has no placeholders and the earlier
        ' parameterised queries clear their own.
        v11DataAdapter.SelectCommand.CommandText = "SELECT distinct fappusername FROM tbApplicationUsers"
        v11DataAdapter.Fill(v11DataSet)

        JDv11DataSet = v11DataSet
        JDv11DataTable = v11DataSet.Tables(0)
        JDno_results = JDv11DataTable.Rows.Count

        ' The leading blank entry lets the user leave the class master unset.
        cmbClassMaster.Items.Add("")
        For I = 0 To JDno_results - 1
            cmbClassMaster.Items.Add(Convert.ToString(JDv11DataTable.Rows(I).Item(0)))
        Next

    End Sub
    ''' <summary>
    ''' Replaces cmbAlias's entries with the names in tbClassAlias and adds a blank entry last. If
    ''' the query fails, the message is shown and the list keeps whatever was added before the
    ''' error.
    ''' </summary>
    Private Sub GET_CLASSALIAS()
        Dim CPv11DataSet As System.Data.DataSet
        Dim CPv11DataTable As System.Data.DataTable
        Dim CPv11DataRow As System.Data.DataRow
        Dim CPno_results As Integer
        Dim row As Integer
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassAlias"
            v11DataAdapter.Fill(v11DataSet)

            CPv11DataSet = v11DataSet
            CPv11DataTable = v11DataSet.Tables(0)
            CPno_results = CPv11DataTable.Rows.Count

            cmbAlias.Items.Clear()
            For row = 0 To CPno_results - 1
                cmbAlias.Items.Add(Convert.ToString(CPv11DataTable.Rows(row).Item(0)))
            Next row
            cmbAlias.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the current academic year and term from the first row of tbOFFICE into curAY and
    ''' curTerm. At least one row is needed, because Rows(0) raises an exception on an empty table
    ''' and this method has no Try. Any further rows are ignored.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()
        Dim JDv11DataSet As System.Data.DataSet
        Dim JDv11DataTable As System.Data.DataTable

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet)

        JDv11DataSet = v11DataSet
        JDv11DataTable = v11DataSet.Tables(0)

        curAY = Convert.ToString(JDv11DataTable.Rows(0).Item(0))
        curTerm = Convert.ToString(JDv11DataTable.Rows(0).Item(1))
    End Sub
    ''' <summary>
    ''' The order matters. Connection strings are set first because every query depends on them, and
    ''' GetCurrentAYnTerm must come before LOAD_TERMCODE because that filter uses curAY and curTerm.
    ''' </summary>
    Private Sub frmTermFees_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer

        GetCurrentAYnTerm()
        Call LOAD_TERMCODE()
        Call GET_CLASSNAME()
        Call GET_CLASSALIAS()
        Call GET_PERIOD()
        Call GET_USER()
        ' The term code is preselected only when term_code_timetable is non-empty; otherwise the
        ' combo is left as it was.
        If term_code_timetable <> "" Then
            cmbTermCode.Text = term_code_timetable
        End If
        Call LoadSubject()

    End Sub
    ''' <summary>
    ''' Rebuilds cmbS_1 with a blank entry, six fixed non-subject entries and then every fNo from
    ''' tbSubject. For example, three subject rows give ten items in all, with the subjects after
    ''' the fixed ones.
    ''' </summary>
    Private Sub LoadSubject()
        Dim CPv11DataSet As System.Data.DataSet
        Dim CPv11DataTable As System.Data.DataTable
        Dim CPv11DataRow As System.Data.DataRow
        Dim CPno_results As Integer
        Dim row As Integer
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbSubject"
            v11DataAdapter.Fill(v11DataSet)

            CPv11DataSet = v11DataSet
            CPv11DataTable = v11DataSet.Tables(0)
            CPno_results = CPv11DataTable.Rows.Count

            ' Clearing first means repeated calls replace the list rather than growing it.
            cmbS_1.Items.Clear()
            cmbS_1.Items.Add("")
            cmbS_1.Items.Add("Break")
            cmbS_1.Items.Add("Assembly")
            cmbS_1.Items.Add("Lunch")
            cmbS_1.Items.Add("Worship")
            cmbS_1.Items.Add("Library")
            cmbS_1.Items.Add("PE")
            For row = 0 To CPno_results - 1
                cmbS_1.Items.Add(Convert.ToString(CPv11DataTable.Rows(row).Item(0)))
            Next row

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the term codes whose fTerm equals curTerm and whose fTermName ends with curAY. These
    ''' go into both cmbTermCode and cmbTCD, with a blank entry last in each.
    ''' </summary>
    Private Sub LOAD_TERMCODE()
        Dim CPv11DataSet As System.Data.DataSet
        Dim CPv11DataTable As System.Data.DataTable
        Dim CPv11DataRow As System.Data.DataRow
        Dim CPno_results As Integer
        Dim row As Integer
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm=? and fTermName like ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' Appending "" turns a Nothing curTerm into an empty string, so the parameter always
            ' gets a string value.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTerm", curTerm & "")
            ' With % only in front, the name must end with curAY. For example, if curAY is "AY1",
            ' "Term 1 AY1" matches but "AY1 Term 1" does not.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermName", "%" & curAY)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()

            CPv11DataSet = v11DataSet
            CPv11DataTable = v11DataSet.Tables(0)
            CPno_results = CPv11DataTable.Rows.Count

            cmbTermCode.Items.Clear()
            ' Both combos are cleared and filled in the same loop, so they always hold the same
            ' codes.
            cmbTCD.Items.Clear()

            For row = 0 To CPno_results - 1
                cmbTermCode.Items.Add(Convert.ToString(CPv11DataTable.Rows(row).Item(0)))
                cmbTCD.Items.Add(Convert.ToString(CPv11DataTable.Rows(row).Item(0)))
            Next row

            cmbTermCode.Items.Add("")
            cmbTCD.Items.Add("")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds cmbTimePeriod with a blank entry first and then each period name from
    ''' tbTimeTablePeriod.
    ''' </summary>
    Private Sub GET_PERIOD()
        Dim CPv11DataSet As System.Data.DataSet
        Dim CPv11DataTable As System.Data.DataTable
        Dim CPv11DataRow As System.Data.DataRow
        Dim CPno_results As Integer
        Dim row As Integer
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbTimeTablePeriod"
            v11DataAdapter.Fill(v11DataSet)

            CPv11DataSet = v11DataSet
            CPv11DataTable = v11DataSet.Tables(0)
            CPno_results = CPv11DataTable.Rows.Count

            cmbTimePeriod.Items.Clear()
            cmbTimePeriod.Items.Add("")

            For row = 0 To CPno_results - 1
                cmbTimePeriod.Items.Add(Convert.ToString(CPv11DataTable.Rows(row).Item(0)))
            Next row

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds cmbClass from tbClassName with a blank entry last, so an existing text such as one
    ''' set by GetClassTermCordinator can still be selected.
    ''' </summary>
    Private Sub GET_CLASSNAME()
        Dim CPv11DataSet As System.Data.DataSet
        Dim CPv11DataTable As System.Data.DataTable
        Dim CPv11DataRow As System.Data.DataRow
        Dim CPno_results As Integer
        Dim row As Integer
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassName"
            v11DataAdapter.Fill(v11DataSet)

            CPv11DataSet = v11DataSet
            CPv11DataTable = v11DataSet.Tables(0)
            CPno_results = CPv11DataTable.Rows.Count

            cmbClass.Items.Clear()

            For row = 0 To CPno_results - 1
                cmbClass.Items.Add(Convert.ToString(CPv11DataTable.Rows(row).Item(0)))
            Next row

            cmbClass.Items.Add("")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each of these three calls reads cmbTermCode.Text for itself. The first and third reuse the
    ''' shared dataset one after the other; the middle one uses its own DataSet.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        GetClassTermCordinator()
        GetTermTimeTableDetails()
        FindTermSubjects()
    End Sub

    ''' <summary>
    ''' Sets the shared lov_add, lov_type and lov_Table values for me_LOV and shows it as a dialog.
    ''' Only an OK result goes on to select lov_Name, adding it to cmbTimePeriod first if it is
    ''' missing. Any other result leaves the list and selection unchanged.
    ''' </summary>
    Private Sub cmdTp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTp.Click
        lov_add = True
        lov_type = "Time Table Period"
        lov_Table = "tbTimeTablePeriod"
        Dim lovwindow As New me_LOV()
        If lovwindow.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The empty Then branch means a name already in the list is only selected, never added
        ' twice.
        If cmbTimePeriod.Items.Contains(lov_Name) Then
        Else
            cmbTimePeriod.Items.Add(lov_Name)
        End If
        cmbTimePeriod.Text = lov_Name

    End Sub

    ''' <summary>
    ''' Looks up the group of fappuserid, then copies that group's permission columns into shared
    ''' fields by position: 1–21, then 25–27, with 22–24 skipped. If the user lookup does not return
    ''' exactly one row, fusergroup keeps its previous value and the second query uses it. If the
    ''' group lookup does not return exactly one row, every permission field keeps its previous
    ''' value.
    ''' </summary>
    Public Sub GetUserPriv()
        Dim PUDv11DataSet As System.Data.DataSet
        Dim PUDv11DataTable As System.Data.DataTable
        Dim PUDv11DataRow As System.Data.DataRow
        Dim PUDno_results As Integer

        Dim GUPv11DataSet As System.Data.DataSet
        Dim GUPv11DataTable As System.Data.DataTable
        Dim GUPv11DataRow As System.Data.DataRow
        Dim GUPno_results As Integer

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        ' Appending "" turns a Nothing id into an empty string, so the parameter always gets a
        ' string value.
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", fappuserid & "")
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()

        PUDv11DataSet = v11DataSet
        PUDv11DataTable = v11DataSet.Tables(0)
        PUDno_results = PUDv11DataTable.Rows.Count
        If PUDno_results = 1 Then
            fusergroup = Convert.ToString(PUDv11DataTable.Rows(0).Item(0))
        End If

        ' This Reset discards the user row, so fusergroup must be read before it.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fusergroup", fusergroup & "")
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()

        GUPv11DataSet = v11DataSet
        GUPv11DataTable = v11DataSet.Tables(0)
        GUPno_results = GUPv11DataTable.Rows.Count
        If GUPno_results = 1 Then
            f_desc = Convert.ToString(GUPv11DataTable.Rows(0).Item(1))
            f_view_stud_info = Convert.ToString(GUPv11DataTable.Rows(0).Item(2))
            f_manage_stud_info = Convert.ToString(GUPv11DataTable.Rows(0).Item(3))
            f_view_stud_hist = Convert.ToString(GUPv11DataTable.Rows(0).Item(4))
            f_view_enroll = Convert.ToString(GUPv11DataTable.Rows(0).Item(5))
            f_enroll = Convert.ToString(GUPv11DataTable.Rows(0).Item(6))
            f_disenroll = Convert.ToString(GUPv11DataTable.Rows(0).Item(7))
            f_view_assess = Convert.ToString(GUPv11DataTable.Rows(0).Item(8))
            f_manage_assess = Convert.ToString(GUPv11DataTable.Rows(0).Item(9))
            f_cipher_assess = Convert.ToString(GUPv11DataTable.Rows(0).Item(10))
            f_report = Convert.ToString(GUPv11DataTable.Rows(0).Item(11))
            f_manage_school = Convert.ToString(GUPv11DataTable.Rows(0).Item(12))
            f_select_school = Convert.ToString(GUPv11DataTable.Rows(0).Item(13))
            f_manage_class = Convert.ToString(GUPv11DataTable.Rows(0).Item(14))
            f_manage_term = Convert.ToString(GUPv11DataTable.Rows(0).Item(15))
            f_gen_option = Convert.ToString(GUPv11DataTable.Rows(0).Item(16))
            f_aggregate = Convert.ToString(GUPv11DataTable.Rows(0).Item(17))
            f_grading = Convert.ToString(GUPv11DataTable.Rows(0).Item(18))
            f_subject = Convert.ToString(GUPv11DataTable.Rows(0).Item(19))
            f_users = Convert.ToString(GUPv11DataTable.Rows(0).Item(20))
            f_user_groups = Convert.ToString(GUPv11DataTable.Rows(0).Item(21))
            f_acct_view = Convert.ToString(GUPv11DataTable.Rows(0).Item(25))
            f_acct_manage = Convert.ToString(GUPv11DataTable.Rows(0).Item(26))
            f_acct_transactions = Convert.ToString(GUPv11DataTable.Rows(0).Item(27))
        End If
    End Sub

    ''' <summary>
    ''' Binds dgviewer to the timetable rows of the trimmed term code, renaming the six columns for
    ''' display. A blank term code unbinds the grid, and any error is shown in a message box with
    ''' the grid left as it was.
    ''' </summary>
    Private Sub GetTermTimeTableDetails()
        Dim GTTTData As System.Data.DataSet
        Dim GTTTTable As System.Data.DataTable
        Try

            ' A blank term code clears the grid and returns at once.
            If cmbTermCode.Text = "" Then
                dgviewer.DataSource = Nothing
                Exit Sub
            End If

            ' A new DataSet per call means the bound data is never touched by the Reset calls on
            ' the shared v11DataSet.
            GTTTData = New DataSet
            ' The aliases become the grid's column headers.
            myDataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID], fDay as [Day], fOrder as [Order], fTimePeriod as [Period],fSubjName as [Subject],fTeacherName as [Teacher]  FROM tbClassTermTimeTable WHERE fTermCode = ?"
            myDataAdapter.SelectCommand.Parameters.Clear()
            ' Trimming lets a code with stray spaces around it still match the stored value.
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", Trim(cmbTermCode.Text))
            myDataAdapter.Fill(GTTTData, "tbClassTermTimeTable")
            myDataAdapter.SelectCommand.Parameters.Clear()
            ' Splits the grid width evenly across the six selected columns. For example, a width
            ' of 600 gives 100, and 605 / 6 = 100.83 is rounded to 101 when assigned.
            dgviewer.PreferredColumnWidth = dgviewer.Width / 6
            GTTTTable = GTTTData.Tables(0)
            ' Binds the grid to the table named in the Fill call above, so the two names must
            ' match.
            dgviewer.SetDataBinding(GTTTData, "tbClassTermTimeTable")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Time Table Details")
        End Try
    End Sub

End Class
