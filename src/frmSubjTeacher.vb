' Maintains which teacher is assigned to which subject for a term code. Load fills the combos with
' the current academic year and term from tbOFFICE, the matching term codes, class names, aliases
' and unlocked employees. Choosing a term code fills the class and term fields, the list of
' pickable subjects and the term's assignments. Choosing a teacher resolves the employee ID and
' picture and shows that teacher's assignments. Subjects go into a cart of two parallel list boxes
' (ID and name), which Add writes to tbSubjectTeacher; Remove deletes the selected grid row by its
' fNo. Nearly every query shares v11DataAdapter and v11DataSet, so each resets the dataset first,
' and curAY and curTerm must be loaded before any term-code or grid query runs.
Imports System.Data
Imports System.Data.OleDb
Imports System
Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports excel = Microsoft.Office.Interop.Excel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Imports System.Runtime.InteropServices


Public Class frmSubjTeacher

    Inherits System.Windows.Forms.Form

    Public LoadOption_Table As String = ""
    Public LoadOption_Field As ComboBox

    ''' <summary>
    ''' Zero-based position in _studCache used by Next and Back; -1 means "before the first record",
    ''' so the first Next lands on index 0.
    ''' </summary>
    Dim _n_checker As Integer = -1

    ''' <summary>
    ''' Last clicked row in either cart list box; it is copied to the other list box so both always
    ''' select the same subject.
    ''' </summary>
    Dim listIndex As Integer = 0
    ''' <summary>
    ''' Current academic year and term read from tbOFFICE at load; they filter the term-code list
    ''' and both assignment grids.
    ''' </summary>
    Dim curAY, curTerm As String

    ''' <summary>
    ''' OleDb binds "?" markers by position, not by name, so the values must follow the order of the
    ''' markers in the SQL. The parameters are cleared first because the shared adapter commands
    ''' keep the ones from the previous query. Called with no values, it only clears them. A Nothing
    ''' value is sent as an empty string.
    ''' </summary>
    Private Sub SetQueryParameters(ByVal cmd As OleDbCommand, ByVal ParamArray values() As Object)
        cmd.Parameters.Clear()
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", If(value, ""))
        Next
    End Sub

    ''' <summary>
    ''' Resets the shared locks and lock values, as the navigation and term handlers do, before
    ''' closing.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        locks = 0
        lock = False
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills cmbAlias with every name in tbClassAlias, followed by one empty entry so the alias can
    ''' be left blank. Any error is shown in a message box and the list may be left partly filled.
    ''' </summary>
    Private Sub GET_CLASSALIAS()
        Try
            ' Reset drops the table left by the previous query on the shared dataset, so that
            ' Tables(0) below is this query's result.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassAlias"
            SetQueryParameters(v11DataAdapter.SelectCommand)
            v11DataAdapter.Fill(v11DataSet)
            Dim vDataTable As DataTable
            vDataTable = v11DataSet.Tables(0)
            Dim vNoOfRecord As Integer = vDataTable.Rows.Count
            Dim vRow As Integer
            cmbAlias.Items.Clear()
            For vRow = 0 To vNoOfRecord - 1
                cmbAlias.Items.Add(Convert.ToString(vDataTable.Rows(vRow)(0)))
            Next
            cmbAlias.Items.Add("")
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Order matters: the connection strings must be set before the first query, and
    ''' GetCurrentAYnTerm must run before LOAD_TERMCODE, whose filter uses curAY and curTerm.
    ''' </summary>
    Private Sub frmEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Dock = DockStyle.Fill
        Me.v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer

        'Get Current Academic Year and Term
        GetCurrentAYnTerm()
        'get term code
        LOAD_TERMCODE()
        'Get Class Name
        GET_CLASSNAME()
        'Get class code
        GET_CLASSALIAS()

        'Get Employee Full Name
        GET_EMPLOYEES()

        ' A preset term code is applied only when one is set. When the text matches a listed code,
        ' the combo selects that item, which can raise cmbTermCode_SelectedIndexChanged and load
        ' the term.
        If lov_teacherTC <> "" Then
            cmbTermCode.Text = lov_teacherTC
        End If


    End Sub
    ''' <summary>
    ''' Adds the distinct names of employees whose fLocked is 'No'. The list is not cleared first,
    ''' so a second call would append duplicates. There is no Try, so a failure propagates to the
    ''' Load handler.
    ''' </summary>
    Private Sub GET_EMPLOYEES()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT distinct fname FROM tbemployee where fLocked='No'"
        SetQueryParameters(v11DataAdapter.SelectCommand)
        v11DataAdapter.Fill(v11DataSet)
        Dim vDataTable As DataTable
        vDataTable = v11DataSet.Tables(0)
        Dim vNoOfRecord As Integer = vDataTable.Rows.Count
        Dim vRow As Integer

        For vRow = 0 To vNoOfRecord - 1
            cmbSubjTeacher.Items.Add(Convert.ToString(vDataTable.Rows(vRow)(0)))
        Next


    End Sub

    ''' <summary>
    ''' Takes the first row of tbOFFICE as the current year and term. With no row, Rows(0) throws,
    ''' and the exception reaches the Load handler.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        SetQueryParameters(v11DataAdapter.SelectCommand)
        v11DataAdapter.Fill(v11DataSet)
        Dim vDataTable As DataTable
        vDataTable = v11DataSet.Tables(0)
        curAY = Convert.ToString(vDataTable.Rows(0).Item(0))
        curTerm = Convert.ToString(vDataTable.Rows(0).Item(1))

    End Sub

    ''' <summary>
    ''' Lists term codes whose fTerm equals curTerm and whose fTermName ends with curAY. For
    ''' example, with curAY = "A1" the LIKE pattern is "%A1", which matches any term name ending in
    ''' A1. An empty entry is appended, as with the other lookups.
    ''' </summary>
    Private Sub LOAD_TERMCODE()

        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm=? and fTermName like ?"
            SetQueryParameters(v11DataAdapter.SelectCommand, curTerm, "%" & curAY)
            v11DataAdapter.Fill(v11DataSet)

            Dim vDataTable As DataTable = v11DataSet.Tables(0)
            Dim vNoOfRecord As Integer

            vNoOfRecord = vDataTable.Rows.Count
            Dim vRow As Integer
            cmbTermCode.Items.Clear()
            For vRow = 0 To vNoOfRecord - 1
                cmbTermCode.Items.Add(Convert.ToString(vDataTable.Rows(vRow)(0)))
            Next
            cmbTermCode.Items.Add("")
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Writes the activity text into the tbUserMonitor row of the current user. ExecuteNonQuery
    ''' needs an open connection, unlike Fill, which opens and closes the connection itself. Open
    ''' sits outside the Try, so a failed open propagates to the caller, while Finally closes the
    ''' connection after a failed update.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)

        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity =? WHERE fUserID = ?"
        SetQueryParameters(v11DataAdapter.UpdateCommand, activity, fappuserid)
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try

    End Sub


    'Class Names
    Private Sub GET_CLASSNAME()

        ' Fills cmbClass with every tbClassName name plus a trailing empty entry. Errors are
        ' reported under the "Get Class Name" title.
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassName"
            SetQueryParameters(v11DataAdapter.SelectCommand)
            v11DataAdapter.Fill(v11DataSet)
            Dim vDataTable As DataTable
            vDataTable = v11DataSet.Tables(0)
            Dim vNoOfRecord As Integer = vDataTable.Rows.Count
            Dim vRow As Integer
            cmbClass.Items.Clear()

            For vRow = 0 To vNoOfRecord - 1
                cmbClass.Items.Add(Convert.ToString(vDataTable.Rows(vRow)(0)))
            Next
            cmbClass.Items.Add("")
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Get Class Name")
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' Loads privileges in two steps: first the user's group from tbApplicationUsers, then that
    ''' group's row in tbApplicationUserGroups. Each step is used only when exactly one row comes
    ''' back; otherwise fusergroup, or all the flags, keep whatever values they held before. Other
    ''' handlers compare the flags with "Yes".
    ''' </summary>
    Public Sub GetUserPriv()

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?"
        SetQueryParameters(v11DataAdapter.SelectCommand, fappuserid)
        v11DataAdapter.Fill(v11DataSet)

        Dim vDataTable As DataTable
        vDataTable = v11DataSet.Tables(0)



        If vDataTable.Rows.Count = 1 Then
            fusergroup = Convert.ToString(vDataTable.Rows(0).Item(0))
        End If
        v11DataSet.Reset()

        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
        SetQueryParameters(v11DataAdapter.SelectCommand, fusergroup)
        v11DataAdapter.Fill(v11DataSet)

        vDataTable = v11DataSet.Tables(0)

        ' Flags are read by column position, so the column order of tbApplicationUserGroups must
        ' match these indexes. For example, column 20 is read into f_users.
        If vDataTable.Rows.Count = 1 Then
            f_desc = Convert.ToString(vDataTable.Rows(0).Item(1))
            f_view_stud_info = Convert.ToString(vDataTable.Rows(0).Item(2))
            f_manage_stud_info = Convert.ToString(vDataTable.Rows(0).Item(3))
            f_view_stud_hist = Convert.ToString(vDataTable.Rows(0).Item(4))
            f_view_enroll = Convert.ToString(vDataTable.Rows(0).Item(5))
            f_enroll = Convert.ToString(vDataTable.Rows(0).Item(6))
            f_disenroll = Convert.ToString(vDataTable.Rows(0).Item(7))
            f_view_assess = Convert.ToString(vDataTable.Rows(0).Item(8))
            f_manage_assess = Convert.ToString(vDataTable.Rows(0).Item(9))
            f_cipher_assess = Convert.ToString(vDataTable.Rows(0).Item(10))
            f_report = Convert.ToString(vDataTable.Rows(0).Item(11))
            f_manage_school = Convert.ToString(vDataTable.Rows(0).Item(12))
            f_select_school = Convert.ToString(vDataTable.Rows(0).Item(13))
            f_manage_class = Convert.ToString(vDataTable.Rows(0).Item(14))
            f_manage_term = Convert.ToString(vDataTable.Rows(0).Item(15))
            f_gen_option = Convert.ToString(vDataTable.Rows(0).Item(16))
            f_aggregate = Convert.ToString(vDataTable.Rows(0).Item(17))
            f_grading = Convert.ToString(vDataTable.Rows(0).Item(18))
            f_subject = Convert.ToString(vDataTable.Rows(0).Item(19))
            f_users = Convert.ToString(vDataTable.Rows(0).Item(20))
            f_user_groups = Convert.ToString(vDataTable.Rows(0).Item(21))


            ' Columns 22 to 24 are not read; reading resumes at column 25.
            f_acct_view = Convert.ToString(vDataTable.Rows(0).Item(25))
            f_acct_manage = Convert.ToString(vDataTable.Rows(0).Item(26))
            f_acct_transactions = Convert.ToString(vDataTable.Rows(0).Item(27))

        End If

    End Sub

    ''' <summary>
    ''' Moves forward through _studCache and wraps around. When _n_checker is at the last index
    ''' (_recNo - 1), it is set to -1 so the increment gives 0. With _recNo = 3 the sequence is 0,
    ''' 1, 2, 0. The label shows the position one-based.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click

        locks = 0
        lock = False
        Try
            If f_users <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            If _n_checker = _recNo - 1 Then
                _n_checker = -1
            End If
            _n_checker += 1
            lblCur.Text = "Subject Teacher [ Record :: " + (_n_checker + 1).ToString + " of " + _recNo.ToString + " ] - Searched for :: [" & _studTitle & "]"

            cmbSubjTeacher.Text = _studCache(_n_checker)
        Catch myerror As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmbTermCode.Focus()
        End Try


    End Sub


    ''' <summary>
    ''' Moves backward and wraps around. Any position below 1 is first set to _recNo, so the
    ''' decrement lands on the last index. With _recNo = 3: 1 goes to 0, then 0 goes to 2, then 2
    ''' goes to 1.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click

        locks = 0
        lock = False
        Try
            If f_users <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            If _n_checker < 1 Then
                _n_checker = _recNo
            End If
            _n_checker -= 1
            lblCur.Text = "Subject Teacher [ Record :: " + (_n_checker + 1).ToString + " of " + _recNo.ToString + " ] - Searched for :: [" & _studTitle & "]"
            cmbSubjTeacher.Text = _studCache(_n_checker)
        Catch myerror As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmdLookupTerm.Focus()
        End Try


    End Sub


    ''' <summary>
    ''' Gated on f_cipher_assess. It hides the record navigation and sets the shared lov_add,
    ''' lov_type and lov_Table values that configure the me_LOV dialog before showing it. A
    ''' cancelled dialog changes nothing.
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click

        locks = 0
        lock = False

        If f_cipher_assess <> "Yes" Then
            MsgBox("You have no (cipher) privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If


        cmdNext.Visible = False
        cmdBack.Visible = False
        lblCur.Text = "..."

        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' The picked code is added only if it is not already listed. Setting Text afterwards
        ' therefore matches an item, which can raise cmbTermCode_SelectedIndexChanged.
        If cmbTermCode.Items.Contains(lov_ID) Then
        Else
            cmbTermCode.Items.Add(lov_ID)
        End If
        cmbTermCode.Text = lov_ID

    End Sub


    'Get Class Code and Effective Date
    Private Sub GetClassTermDetails()

        'Get Class Code and Effective Data
        Dim vClassCode As String = ""
        ' Two chained lookups: the term row for the chosen code gives the class code, start date
        ' and term, and that class code then gives the class, academic year and alias from
        ' tbClass. Each result is used only when exactly one row is found; otherwise its fields
        ' are reset.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=?"
        SetQueryParameters(v11DataAdapter.SelectCommand, cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet)

        Dim vDataTable As DataTable
        vDataTable = v11DataSet.Tables(0)
        Dim vRecord As Int32
        vRecord = vDataTable.Rows.Count
        If vRecord = 1 Then

            vClassCode = Convert.ToString(vDataTable.Rows(0).Item(0))
            ' Convert.ToDateTime throws on a null fStartDate. The exception reaches the catch in
            ' cmbTermCode_SelectedIndexChanged.
            dateStartTerm.Value = Convert.ToDateTime(vDataTable.Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString(vDataTable.Rows(0).Item(2))
        Else
            dateStartTerm.Value = Now
            cmbTerm.Text = ""
        End If


        'Get Class And AY

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fAcademicYear,fAlias FROM tbClass WHERE fClassCode=?"
        SetQueryParameters(v11DataAdapter.SelectCommand, vClassCode)
        v11DataAdapter.Fill(v11DataSet)

        Dim vDataTable2 As DataTable
        vDataTable2 = v11DataSet.Tables(0)
        Dim vRecord2 As Int32

        vRecord2 = vDataTable2.Rows.Count
        ' The class fields are blanked whenever the class lookup does not return exactly one row,
        ' including when the term lookup left vClassCode empty.
        If vRecord2 = 1 Then
            cmbClass.Text = Convert.ToString(vDataTable2.Rows(0).Item(0))
            cmbAcademicYear.Text = Convert.ToString(vDataTable2.Rows(0).Item(1))
            cmbAlias.Text = Convert.ToString(vDataTable2.Rows(0).Item(2))
        Else
            cmbClass.Text = ""
            cmbAcademicYear.Text = ""
            cmbAlias.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Refreshes the privilege flags and records the activity before opening the employee picker.
    ''' It resets the navigation counters and shows Next and Back only when _recNo is above zero. On
    ''' OK, the chosen name is added to the combo if missing and then selected.
    ''' </summary>
    Private Sub cmdLov_teacher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLov_teacher.Click


        GetUserPriv()
        LogUserActivityInMonitor("Assigning teacher to a subject")

        'panel visibility

        cmdBack.Visible = False
        cmdNext.Visible = False
        lblCur.Text = ""

        _recNo = 0
        _n_checker = 0

        lov_add = False
        lov_type = "Active Employees"
        lov_Table = "tbEmployee"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        If cmbSubjTeacher.Items.Contains(lov_Name) Then

        Else
            cmbSubjTeacher.Items.Add(lov_Name)
        End If
        cmbSubjTeacher.Text = lov_Name
        If _recNo > 0 Then
            cmdNext.Visible = True
            cmdBack.Visible = True
            cmbSubjTeacher.Text = lov_Name

        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
            cmbSubjTeacher.Text = lov_Name
        End If


    End Sub

    ''' <summary>
    ''' Maps the teacher name to an employee ID only when exactly one tbemployee row has that name;
    ''' otherwise the ID label is blanked. It then loads the picture and that teacher's grid, and
    ''' empties the cart so subjects picked for the previous teacher are not saved under the new
    ''' one.
    ''' </summary>
    Private Sub cmbSubjTeacher_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSubjTeacher.SelectedIndexChanged
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fempid FROM tbemployee WHERE fname= ?"
            SetQueryParameters(v11DataAdapter.SelectCommand, cmbSubjTeacher.Text)
            v11DataAdapter.Fill(v11DataSet)

            Dim vDataTable As DataTable
            vDataTable = v11DataSet.Tables(0)

            If vDataTable.Rows.Count = 1 Then
                lblSubjTeacherID.Text = Convert.ToString(vDataTable.Rows(0).Item(0))

            Else
                lblSubjTeacherID.Text = ""

            End If

            ' Called even with an empty ID. No row then matches, and the default image is shown.
            FindEmployeePicture(lblSubjTeacherID.Text)

            lblSelectSubject.Text = "Select Subject for " & cmbSubjTeacher.Text
            GetTeacherSubjects()
            lbSubjName.Items.Clear()
            lbSubjID.Items.Clear()

        Catch myerror As Exception

            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Class Teacher")
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Uses its own connection and adapter rather than the shared ones, so v11DataSet and its
    ''' connection are left untouched. The fPicture bytes are copied into a memory stream and
    ''' decoded with Image.FromStream. The stream is left open because an image created that way
    ''' needs its stream for as long as the image is used.
    ''' </summary>
    Private Sub FindEmployeePicture(ByVal fempid As String)

        Dim thisConn As New OleDbConnection
        Try

            thisConn.ConnectionString = appServer
            thisConn.Open()
            Dim photoMemoryStream As New MemoryStream()
            Dim photoData As Byte()
            Dim photoDataByte As Byte
            Dim thisDA As New OleDbDataAdapter("SELECT fPicture FROM tbemployee  WHERE fempid=?", thisConn)
            SetQueryParameters(thisDA.SelectCommand, fempid)
            Dim thisDS As New DataTable()
            thisDA.Fill(thisDS)
            ' A missing row, a null picture or an error shows the default image.
            If thisDS.Rows.Count > 0 Then
                picEmployee.Image = My.Resources.passpoint
                If Not IsDBNull(thisDS.Rows(0)("fPicture")) Then
                    photoData = CType(thisDS.Rows(0)("fPicture"), Byte())
                    For Each photoDataByte In photoData
                        photoMemoryStream.WriteByte(photoDataByte)


                    Next
                    picEmployee.Image = Image.FromStream(photoMemoryStream)
                End If
            Else
                picEmployee.Image = My.Resources.passpoint
            End If

            thisConn.Close()

        Catch myerror As Exception
            thisConn.Close()
            picEmployee.Image = My.Resources.passpoint
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Find Employee Picture")
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Gated on f_cipher_assess. The subject dropdown and the cart are emptied before being
    ''' refilled, because the pickable subjects come from the newly chosen term row. The grid then
    ''' shows that term code's assignments. If a step fails, v11Connection is closed if it is still
    ''' open.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged

        locks = 0
        lock = False
        If f_cipher_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            GetClassTermDetails()
            cmbSelectSubj.Items.Clear()
            lbSubjID.Items.Clear()
            lbSubjName.Items.Clear()
            GetSubjectTeacherSubjects()
            GetTeacherSubjectsTC()

        Catch myerror As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Term Code")
        End Try
    End Sub

    ''' <summary>
    ''' Reads one tbterm row by the trimmed code, by column position. Columns 23 to 34 hold twelve
    ''' subject names and columns 44 to 55 hold twelve matching Yes/No flags. The flag at 44+k adds
    ''' the name at 23+k; for example, "Yes" in column 46 adds the name from column 25. Columns 35
    ''' to 43 are not read. The names are added in column order without clearing the list, which the
    ''' caller does first.
    ''' </summary>
    Private Sub GetSubjectTeacherSubjects()

        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT *  FROM tbterm WHERE ftermcode= ? "
            SetQueryParameters(v11DataAdapter.SelectCommand, Trim(cmbTermCode.Text))
            v11DataAdapter.Fill(v11DataSet)

            Dim vDataTable As DataTable
            vDataTable = v11DataSet.Tables(0)

            Dim vFG, vFR, vAH, vNS1, vNS2, vPS1, vPS2, vBS1, vBS2, vCS1, vCS2, vAHJ, vNSJ, vPSJ, vBSJ, vCSJ As String
            Dim fbsmc, fbsms, fbina, fscia, fscta, fwria, fsrea, fwkea As String

            If vDataTable.Rows.Count = 1 Then
                vFG = Convert.ToString(vDataTable.Rows(0).Item(23))
                vFR = Convert.ToString(vDataTable.Rows(0).Item(24))
                vAH = Convert.ToString(vDataTable.Rows(0).Item(25))

                vNS1 = Convert.ToString(vDataTable.Rows(0).Item(26))
                vNS2 = Convert.ToString(vDataTable.Rows(0).Item(27))

                vPS1 = Convert.ToString(vDataTable.Rows(0).Item(28))
                vPS2 = Convert.ToString(vDataTable.Rows(0).Item(29))

                vBS1 = Convert.ToString(vDataTable.Rows(0).Item(30))
                vBS2 = Convert.ToString(vDataTable.Rows(0).Item(31))

                vCS1 = Convert.ToString(vDataTable.Rows(0).Item(32))
                vCS2 = Convert.ToString(vDataTable.Rows(0).Item(33))

                vAHJ = Convert.ToString(vDataTable.Rows(0).Item(34))

                vNSJ = Convert.ToString(vDataTable.Rows(0).Item(44))

                vPSJ = Convert.ToString(vDataTable.Rows(0).Item(45))
                vBSJ = Convert.ToString(vDataTable.Rows(0).Item(46))
                vCSJ = Convert.ToString(vDataTable.Rows(0).Item(47))

                fbsmc = Convert.ToString(vDataTable.Rows(0).Item(48))
                fbsms = Convert.ToString(vDataTable.Rows(0).Item(49))
                fbina = Convert.ToString(vDataTable.Rows(0).Item(50))
                fscia = Convert.ToString(vDataTable.Rows(0).Item(51))
                fscta = Convert.ToString(vDataTable.Rows(0).Item(52))

                fwria = Convert.ToString(vDataTable.Rows(0).Item(53))
                fsrea = Convert.ToString(vDataTable.Rows(0).Item(54))
                fwkea = Convert.ToString(vDataTable.Rows(0).Item(55))

                ' Only the exact text "Yes" counts as set.
                If vNSJ = "Yes" Then
                    cmbSelectSubj.Items.Add(vFG)
                End If
                If vPSJ = "Yes" Then
                    cmbSelectSubj.Items.Add(vFR)
                End If
                If vBSJ = "Yes" Then
                    cmbSelectSubj.Items.Add(vAH)
                End If
                If vCSJ = "Yes" Then
                    cmbSelectSubj.Items.Add(vNS1)
                End If
                If fbsmc = "Yes" Then
                    cmbSelectSubj.Items.Add(vNS2)
                End If
                If fbsms = "Yes" Then
                    cmbSelectSubj.Items.Add(vPS1)
                End If
                If fbina = "Yes" Then
                    cmbSelectSubj.Items.Add(vPS2)
                End If
                If fscia = "Yes" Then
                    cmbSelectSubj.Items.Add(vBS1)
                End If
                If fscta = "Yes" Then
                    cmbSelectSubj.Items.Add(vBS2)
                End If
                If fwria = "Yes" Then
                    cmbSelectSubj.Items.Add(vCS1)
                End If
                If fsrea = "Yes" Then
                    cmbSelectSubj.Items.Add(vCS2)
                End If
                If fwkea = "Yes" Then
                    cmbSelectSubj.Items.Add(vAHJ)
                End If
            End If

        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Get Subject Teacher Subjects")
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Looks up the subject number by the chosen name and adds the ID and the name to the two cart
    ''' lists. When no single subject matches, an empty ID is still added, so both lists always grow
    ''' together. The name is then removed from the dropdown so it cannot be picked twice.
    ''' </summary>
    Private Sub CartSubject()

        Try
            Dim vNewSearch As String
            vNewSearch = cmbSelectSubj.Text
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fno FROM tbsubject WHERE fname= ? "
            SetQueryParameters(v11DataAdapter.SelectCommand, cmbSelectSubj.Text)
            v11DataAdapter.Fill(v11DataSet)
            Dim fSubjID As String = ""
            Dim vDataTable As DataTable
            vDataTable = v11DataSet.Tables(0)

            If vDataTable.Rows.Count = 1 Then
                fSubjID = Convert.ToString(vDataTable.Rows(0).Item(0))
            End If
            ' Index i of lbSubjID and index i of lbSubjName describe the same subject. The save
            ' loop and the double-click removal depend on this.
            lbSubjID.Items.Add(fSubjID)
            lbSubjName.Items.Add(cmbSelectSubj.Text)
            cmbSelectSubj.Items.Remove(vNewSearch)

        Catch myerror As Exception

            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Put Subject to Cart")
            Exit Sub

        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected subject from both cart lists and returns its name to the dropdown. This
    ''' relies on the MouseClick handlers having given both lists the same selection.
    ''' </summary>
    Private Sub lbSubjID_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSubjID.DoubleClick

        Dim SubjName As String = CType(lbSubjName.SelectedItem, String)
        lbSubjID.Items.Remove(lbSubjID.SelectedItem)
        lbSubjName.Items.Remove(lbSubjName.SelectedItem)
        cmbSelectSubj.Items.Add(SubjName)

    End Sub


    ''' <summary>
    ''' Copies the clicked index to the name list. An index of -1, from clicking empty space, clears
    ''' the selection in both lists.
    ''' </summary>
    Private Sub lbSubjID_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbSubjID.MouseClick

        listIndex = lbSubjID.SelectedIndex
        lbSubjName.SelectedIndex = listIndex

    End Sub

    Private Sub lbSubjID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSubjID.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Mirrors the ID list handler in the other direction, keeping the two selections aligned.
    ''' </summary>
    Private Sub lbSubjName_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbSubjName.MouseClick


        listIndex = lbSubjName.SelectedIndex
        lbSubjID.SelectedIndex = listIndex

    End Sub


    Private Sub lbSubjName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSubjName.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' A teacher name must be chosen before any subject can enter the cart.
    ''' </summary>
    Private Sub cmdAddSubject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSubject.Click

        If cmbSubjTeacher.Text = "" Then
            MsgBox("Please select the name of the teacher to get started.", MsgBoxStyle.Exclamation, "Select Teacher")
            Exit Sub
        End If

        CartSubject()

    End Sub

    ''' <summary>
    ''' Refreshes the privilege flags and requires f_users. It then makes two passes over the cart.
    ''' The first pass stops at the first subject already assigned for this term code, before any
    ''' row is inserted. The second pass inserts one row per subject, opening and closing
    ''' v11Connection around each insert because ExecuteNonQuery needs an open connection.
    ''' </summary>
    Private Sub cmdAddSubjectTeacher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSubjectTeacher.Click
        LogUserActivityInMonitor("Assigning Subjects to Teachers")
        GetUserPriv()

        If f_users <> "Yes" Then
            MsgBox("You have no privilege to delete subject entries. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            Dim vFeeCount As Int32 = lbSubjID.Items.Count
            ' An empty cart ends the save with a message.
            If vFeeCount < 1 Then
                MsgBox("You have not selected any valid subject.", MsgBoxStyle.Exclamation, "No valid subject")
                Exit Sub
            End If

            Dim vSubjectList As String = ""

            'Check if any of these has already been assigned
            Dim vp As Int32
            Dim vDataTable As DataTable
            Dim vNoOfRecord As Int32

            For vp = 0 To vFeeCount - 1

                v11DataSet.Reset()
                v11DataAdapter.SelectCommand.CommandText = "SELECT * from tbSubjectTeacher WHERE fSubjectCode =?  and fTermCode =?"
                SetQueryParameters(v11DataAdapter.SelectCommand, lbSubjID.Items(vp), cmbTermCode.Text)
                v11DataAdapter.Fill(v11DataSet)

                vDataTable = v11DataSet.Tables(0)
                vNoOfRecord = vDataTable.Rows.Count

                If vNoOfRecord > 0 Then
                    MsgBox(lbSubjName.Items(vp) & " has already been assigned a subject teacher.", MsgBoxStyle.Exclamation, "No changes made")
                    Exit Sub
                End If

            Next


            Dim vNewSubj As Int32
            For vNewSubj = 0 To vFeeCount - 1

                ' Each row combines the teacher ID from the label, the header combos, and the cart
                ' ID and name at the same index.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbSubjectTeacher(fEmpID, fEmpName ,fTermCode ,fClass ,fTerm ,fAYear ,fSubjectCode ,fSubjectName )VALUES(? , ? , ? , ? , ? , ? , ? , ?)"
                SetQueryParameters(v11DataAdapter.InsertCommand, lblSubjTeacherID.Text, cmbSubjTeacher.Text, cmbTermCode.Text, cmbClass.Text, cmbTerm.Text, cmbAcademicYear.Text, lbSubjID.Items(vNewSubj), lbSubjName.Items(vNewSubj))

                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                ' Collects the IDs separated by spaces; for example, IDs 4 and 7 become "4 7"
                ' after the Trim below.
                vSubjectList = vSubjectList & lbSubjID.Items(vNewSubj) & " "

            Next


            vSubjectList = Trim(vSubjectList)
            ' A log row is written only when floggingstatus is "Yes". The trimmed term code is
            ' stored as the record ID, and both the time and the date come from separate
            ' GetCurrentServerDateTime calls.
            If floggingstatus = "Yes" Then

                Dim vActivity As String
                vActivity = vSubjectList & " subjects assigned to " & lblSubjTeacherID.Text
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(? , ? , ? , ? , ? )"
                SetQueryParameters(v11DataAdapter.InsertCommand, fappuserid, Trim(cmbTermCode.Text), vActivity, CStr(GetCurrentServerDateTime().Value), CStr(GetCurrentServerDateTime().Value))

                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If


            ' The grid switches to the teacher view and the cart is emptied, so saved subjects
            ' cannot be submitted twice.
            GetTeacherSubjects()
            lbSubjName.Items.Clear()
            lbSubjID.Items.Clear()

        Catch myerror As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Add subject teacher")
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Shows the assignments for the selected teacher's ID within curAY and curTerm, not within the
    ''' chosen term code. It uses myDataAdapter and a new DataSet on each call, so the grid binding
    ''' is replaced and v11DataSet is not touched. The six aliased columns each get one sixth of the
    ''' grid width, and column 0 (ID) is what cmdRemove reads.
    ''' </summary>
    Private Sub GetTeacherSubjects()


        Try
            Dim vDataTable As DataTable
            Dim myDs As New DataSet
            myDataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID], fEmpID as [Employee ID],fEmpName as [Name], fTermCode as [Term Code],fSubjectCode as [Subject Code],fSubjectName as [Subject Name]  FROM tbSubjectTeacher WHERE fEmpID = ? and fAYear =? and fTerm = ?"
            SetQueryParameters(myDataAdapter.SelectCommand, lblSubjTeacherID.Text, curAY, curTerm)

            myDataAdapter.Fill(myDs, "tbSubjectTeacher")
            dgviewer.PreferredColumnWidth = dgviewer.Width / 6

            vDataTable = myDs.Tables(0)
            dgviewer.SetDataBinding(myDs, "tbSubjectTeacher")


        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Get Subject Teacher")
            Exit Sub

        End Try


    End Sub

    ''' <summary>
    ''' Same grid as GetTeacherSubjects, but filtered by the chosen term code together with curAY
    ''' and curTerm, so it lists every teacher for that term code.
    ''' </summary>
    Private Sub GetTeacherSubjectsTC()


        Try
            Dim vDataTable As DataTable
            Dim myDs As New DataSet
            myDataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID], fEmpID as [Employee ID],fEmpName as [Name], fTermCode as [Term Code],fSubjectCode as [Subject Code],fSubjectName as [Subject Name]  FROM tbSubjectTeacher  where ftermcode=? and fAYear =? and fTerm = ?"
            SetQueryParameters(myDataAdapter.SelectCommand, cmbTermCode.Text, curAY, curTerm)

            myDataAdapter.Fill(myDs, "tbSubjectTeacher")
            dgviewer.PreferredColumnWidth = dgviewer.Width / 6

            vDataTable = myDs.Tables(0)
            dgviewer.SetDataBinding(myDs, "tbSubjectTeacher")


        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Get Subject Teacher")
            Exit Sub

        End Try


    End Sub

    ''' <summary>
    ''' Takes cells 0 and 1 of the current grid row; cell 0 is the fNo ID in both grid queries. With
    ''' no current row it does nothing. It refreshes the privileges, then re-reads the row by fNo so
    ''' that an ID no longer in the table gets a message instead of a delete.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Dim vRowNo As Integer
        vRowNo = dgviewer.CurrentRowIndex
        If vRowNo < 0 Then
            Exit Sub
        End If

        Dim vNo As Int32 = dgviewer.Item(vRowNo, 0)
        Dim vSubjCode As String = dgviewer.Item(vRowNo, 1)

        GetUserPriv()

        If f_users <> "Yes" Then
            MsgBox("You have no privilege to delete term fee entries. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try

            Dim vDataTable As DataTable
            Dim vNoOfRecord As Int32
            Dim vDs As New DataSet

            myDataAdapter.SelectCommand.CommandText = "SELECT * FROM tbSubjectTeacher where fno=?"
            SetQueryParameters(myDataAdapter.SelectCommand, vNo)
            myDataAdapter.Fill(vDs)
            vDataTable = vDs.Tables(0)

            vNoOfRecord = vDataTable.Rows.Count

            If vNoOfRecord = 0 Then

                MsgBox("There is no subject entry with ID: " & vNo & ".", MsgBoxStyle.Exclamation, "Subject entry  is Invalid")
                Exit Sub

            End If

            myDataAdapter.DeleteCommand.CommandText = "DELETE * FROM tbSubjectTeacher where fno=?"
            SetQueryParameters(myDataAdapter.DeleteCommand, vNo)

            ' The delete runs on myConnection and the log insert runs on v11Connection, which is
            ' why the catch closes whichever of the two is still open.
            myConnection.Open()
            myDataAdapter.DeleteCommand.ExecuteNonQuery()
            myConnection.Close()

            If floggingstatus = "Yes" Then

                Dim vActivity As String
                vActivity = vSubjCode & " subject entry removed successfully"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(? , ? , ? , ? , ? )"
                SetQueryParameters(v11DataAdapter.InsertCommand, fappuserid, CStr(vNo), vActivity, CStr(GetCurrentServerDateTime().Value), CStr(GetCurrentServerDateTime().Value))

                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
            ' After a removal the grid is always reloaded in the teacher view, even if it was
            ' showing the term view.
            GetTeacherSubjects()

        Catch myerror As Exception
            If myConnection.State = ConnectionState.Open Then
                myConnection.Close()
            End If
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Delete subject entry")
            Exit Sub

        End Try


    End Sub

    Private Sub cmbSelectSubj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectSubj.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the full term text in a message box.
    ''' </summary>
    Private Sub lblTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTerm.Click

        MsgBox(cmbTerm.Text, MsgBoxStyle.Information, "Term")

    End Sub
End Class
