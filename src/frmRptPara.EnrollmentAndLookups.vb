' Fills report staging tables from enrolment and term data, and wires the form's lookup buttons to
' a shared pick-list dialog. Each Get routine runs a SELECT through v11DataAdapter and copies the
' rows into local arrays or variables. It then issues one INSERT per row through the same
' adapter's InsertCommand, opening and closing v11Connection around each insert. All SQL is built
' by concatenation, with single quotes doubled in text values so that a value containing an
' apostrophe stays inside its literal. GetEnrolledStudent picks its source from parent_No: when it
' is empty the rows come from the form's filter controls, otherwise from the students tied to
' fappuserid as a parent. The click handlers pass data to and from the dialog through the shared
' lov_ fields, which are set before ShowDialog and read back only on OK.
Option Explicit On
Option Strict On

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Math

Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the name of every student enrolled in the term typed in txtre_termcode into
    ''' rptStudentNames, one row per enrolment, in name order. It deletes nothing from
    ''' rptStudentNames itself.
    ''' </summary>
    Private Sub GetStudentNames()

        Try

            Dim dsGetStudNames As New Data.DataSet
            Dim dtGetStudNames As Data.DataTable
            Dim lstudent_Names() As String
            Dim lNumber As Integer
            Dim lCtr As Integer
            Dim lCtr2 As Integer


            ' Doubling single quotes keeps a term code such as AB'1 inside the string literal as
            ' AB''1; the same escaping is applied to every text value spliced into SQL in this
            ' file.
            v11DataAdapter.SelectCommand.CommandText = _
                "SELECT fStudentName FROM tbEnrolledStudent WHERE fTermCode  ='" & txtre_termcode.Text.Replace("'", "''") & _
                "' ORDER BY fStudentName"
            v11DataAdapter.Fill(dsGetStudNames)

            dtGetStudNames = dsGetStudNames.Tables(0)
            lNumber = dtGetStudNames.Rows.Count
            ' With zero matching rows this becomes ReDim (-1), which gives an empty array, so both
            ' loops below are skipped and nothing is inserted.
            ReDim lstudent_Names(lNumber - 1)


            For lCtr = 0 To lNumber - 1
                ' A NULL name becomes an empty string through Convert.ToString, so it is still
                ' inserted, as ''.
                lstudent_Names(lCtr) = Convert.ToString(dtGetStudNames.Rows(lCtr).Item(0))

            Next lCtr

            For lCtr2 = 0 To lNumber - 1

                v11DataAdapter.InsertCommand.CommandText = _
                    "INSERT INTO rptStudentNames(fStudentName) " & _
                    "VALUES('" & lstudent_Names(lCtr2).Replace("'", "''") & "')"

                ' The connection is opened only for the insert. The Finally closes it even when
                ' the insert throws, so a later Open does not fail on an already open connection.
                ' The exception still reaches the outer Catch, which stops the remaining inserts
                ' while the rows already written stay in the table.
                v11Connection.Open()
                Try
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                Finally
                    v11Connection.Close()
                End Try
            Next lCtr2

            dsGetStudNames.Dispose()

        Catch ex As Exception
            ' Reports a failure in either the select or an insert. Rows inserted before the
            ' failure are not rolled back.
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Get Student Names")
        End Try


    End Sub

    ''' <summary>
    ''' Returns the fNoSubjects value of the term whose code is in txtre_termcode, or 0 when no such
    ''' term exists. Any exception is swallowed and the function falls through to its end, which
    ''' returns Integer's default of 0, so a failure and a missing term both give 0.
    ''' </summary>
    Public Function GetNumberOfSubjects(ByVal myTermCode As String) As Integer
        Try
            Dim nosubjects As Integer = 0
            Dim dsNoSubjects As New Data.DataSet
            Dim dtNoSubjects As Data.DataTable

            v11DataAdapter.SelectCommand.CommandText = _
                "SELECT fNoSubjects FROM tbTerm WHERE fTermCode  = '" & txtre_termcode.Text.Replace("'", "''") & _
                "'"
            v11DataAdapter.Fill(dsNoSubjects)

            dtNoSubjects = dsNoSubjects.Tables(0)

            If dtNoSubjects.Rows.Count > 0 Then
                ' Only the first row is used if several share the code. Convert.ToInt16 limits the
                ' value to -32768..32767; a larger value, a NULL or non-numeric text throws, and
                ' the empty Catch then makes the result 0.
                nosubjects = Convert.ToInt16(dtNoSubjects.Rows(0).Item(0))
            Else
                nosubjects = 0
            End If

            dsNoSubjects.Dispose()

            Return nosubjects


        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Copies the twelve subject-name columns of the term in txtre_termcode into rptTermSubjects,
    ''' reporting any failure in a message box.
    ''' </summary>
    Private Sub GetTermSubjects()

        Try
            Dim lsubject_1 As String
            Dim lsubject_2 As String
            Dim lsubject_3 As String
            Dim lsubject_4 As String
            Dim lsubject_5 As String
            Dim lsubject_6 As String
            Dim lsubject_7 As String
            Dim lsubject_8 As String
            Dim lsubject_9 As String
            Dim lsubject_10 As String
            Dim lsubject_11 As String
            Dim lsubject_12 As String
            Dim dsGetSubjects As New Data.DataSet
            Dim dtGetSubjects As Data.DataTable
            Dim lNumber As Integer
            Dim lCtr2 As Integer
            Dim lCtr As Integer


            v11DataAdapter.SelectCommand.CommandText = _
                "SELECT fSubject_1_Name,fSubject_2_Name,fSubject_3_Name," & _
                "fSubject_4_Name,fSubject_5_Name,fSubject_6_Name," & _
                "fSubject_7_Name,fSubject_8_Name,fSubject_9_Name," & _
                "fSubject_10_Name,fSubject_11_Name,fSubject_12_Name FROM tbTerm WHERE fTermCode  = '" & txtre_termcode.Text.Replace("'", "''") & _
                "'"
            v11DataAdapter.Fill(dsGetSubjects)

            dtGetSubjects = dsGetSubjects.Tables(0)
            lNumber = dtGetSubjects.Rows.Count


            ' Starting from empty strings gives every variable a defined value; the insert loop
            ' below runs only when at least one row was found.
            lsubject_1 = ""
            lsubject_2 = ""
            lsubject_3 = ""
            lsubject_4 = ""
            lsubject_5 = ""
            lsubject_6 = ""
            lsubject_7 = ""
            lsubject_8 = ""
            lsubject_9 = ""
            lsubject_10 = ""
            lsubject_11 = ""
            lsubject_12 = ""

            ' Each pass overwrites all twelve variables, so after the loop they hold the values of
            ' the last row returned.
            For lCtr = 0 To lNumber - 1

                lsubject_1 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(0))
                lsubject_2 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(1))
                lsubject_3 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(2))
                lsubject_4 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(3))
                lsubject_5 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(4))
                lsubject_6 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(5))
                lsubject_7 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(6))
                lsubject_8 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(7))
                lsubject_9 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(8))
                lsubject_10 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(9))
                lsubject_11 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(10))
                lsubject_12 = Convert.ToString(dtGetSubjects.Rows(lCtr).Item(11))

            Next lCtr

            ' Runs once per row fetched, and every insert uses the twelve values left behind by
            ' the read loop above. Empty or NULL subject names are written as ''.
            For lCtr2 = 0 To lNumber - 1

                v11DataAdapter.InsertCommand.CommandText = _
                    "INSERT INTO rptTermSubjects(fSubject_1_Name ," & _
                    "fSubject_2_Name, fSubject_3_Name," & _
                    "fSubject_4_Name ,fSubject_5_Name," & _
                    "fSubject_6_Name,fSubject_7_Name," & _
                    "fSubject_8_Name,fSubject_9_Name," & _
                    "fSubject_10_Name,fSubject_11_Name," & _
                    "fSubject_12_Name)" & _
                    "VALUES('" & lsubject_1.Replace("'", "''") & "' , '" & _
                    lsubject_2.Replace("'", "''") & "', '" & lsubject_3.Replace("'", "''") & "', '" & _
                    lsubject_4.Replace("'", "''") & "', '" & lsubject_5.Replace("'", "''") & "', '" & _
                    lsubject_6.Replace("'", "''") & "', '" & lsubject_7.Replace("'", "''") & "', '" & _
                    lsubject_8.Replace("'", "''") & "', '" & lsubject_9.Replace("'", "''") & "', '" & _
                    lsubject_10.Replace("'", "''") & "', '" & lsubject_11.Replace("'", "''") & "', '" & _
                    lsubject_12.Replace("'", "''") & "')"

                ' Same open, execute and close pattern as in GetStudentNames, so a failed insert
                ' still leaves the connection closed.
                v11Connection.Open()
                Try
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                Finally
                    v11Connection.Close()
                End Try
            Next lCtr2

            dsGetSubjects.Dispose()

        Catch ex As Exception

            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Get Term Subjects")

        End Try


    End Sub

    ''' <summary>
    ''' Copies enrolment rows into the report table named by my_rpt_table. When parent_No is empty,
    ''' the rows come from my_table and are filtered by the form's controls. Otherwise they are
    ''' every tbEnrolledStudent row of each student whose parent column matches fappuserid, and the
    ''' form's filters are not applied.
    ''' </summary>
    Private Sub GetEnrolledStudent()

        Try

            Dim lENumber As Integer
            Dim lCtr As Integer
            Dim lCtr2 As Integer
            Dim dtEnrolledStudent As Data.DataTable

            If parent_No = "" Then

                Dim my_termcode_g As String
                my_termcode_g = ""

                ' A non-empty term code must match exactly. An empty box yields like '%%', which
                ' matches any non-null term code, so that branch needs no escaping.
                If txten_termcode.Text <> "" Then
                    my_termcode_g = " = '" & txten_termcode.Text.Replace("'", "''") & "'"
                Else
                    my_termcode_g = " like '%" & txten_termcode.Text & "%'"
                End If

                ' The # delimiters form date literals, with the dates turned into text in the
                ' current culture's format. For example, with dateFrom on the 3rd and dateTo on
                ' the 5th, rows created from the 3rd at 00:00 up to but not including the 6th at
                ' 00:00 are selected.
                Dim dsEnrolledStudent_1_3 As New Data.DataSet
                ' Each text filter is a substring match. An empty box matches any value, and
                ' student number 12 also matches 312 or 1205. The date bounds cover whole days:
                ' from midnight of dateFrom's date to before midnight after dateTo's date.
                v11DataAdapter.SelectCommand.CommandText = _
                    "SELECT * FROM " & my_table & _
                    " WHERE fStudentNo like '%" & txten_studNo.Text.Replace("'", "''") & _
                    "%' and fTermCode " & my_termcode_g & _
                    " and fAcademicYear like '%" & cmben_academicyear.Text.Replace("'", "''") & _
                    "%' and fTerm  like '%" & cmben_term.Text.Replace("'", "''") & _
                    "%' and fUserID like '%" & cmbUserID.Text.Replace("'", "''") & _
                    "%' and fCreatedDate>= #" & dateFrom.Value.Date & _
                    "# and fCreatedDate < #" & dateTo.Value.Date.AddDays(1) & _
                    "# ORDER BY fTermCode, fStudentName"

                v11DataAdapter.Fill(dsEnrolledStudent_1_3)

                dtEnrolledStudent = dsEnrolledStudent_1_3.Tables(0)
                ' Columns are read by position below, so SELECT * relies on my_table's first ten
                ' columns being, in order: enrolment number, student number, name, term code, user
                ' ID, created date, created time, academic year, term and class, matching the
                ' insert's column list.
                lENumber = dtEnrolledStudent.Rows.Count

                Dim lstudent_Enrolled_No_1_3() As String
                Dim lstudent_No_1_3() As String
                Dim lstudent_Name_1_3() As String
                Dim lterm_Code_1_3() As String
                Dim luser_id_1_3() As String
                Dim lCreated_Date_1_3() As Date
                Dim lCreated_Time_1_3() As Date
                Dim lacademic_year_1_3() As String
                Dim lTerm_1_3() As String
                Dim luserclass_1_3() As String

                ' Sized to the exact row count; zero rows gives empty arrays and no inserts.
                ReDim lstudent_Enrolled_No_1_3(lENumber - 1)
                ReDim lstudent_No_1_3(lENumber - 1)
                ReDim lstudent_Name_1_3(lENumber - 1)
                ReDim lterm_Code_1_3(lENumber - 1)
                ReDim luser_id_1_3(lENumber - 1)
                ReDim lCreated_Date_1_3(lENumber - 1)
                ReDim lCreated_Time_1_3(lENumber - 1)
                ReDim lacademic_year_1_3(lENumber - 1)
                ReDim lTerm_1_3(lENumber - 1)
                ReDim luserclass_1_3(lENumber - 1)

                For lCtr = 0 To lENumber - 1

                    lstudent_Enrolled_No_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(0))
                    lstudent_No_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(1))
                    lstudent_Name_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(2))
                    lterm_Code_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(3))
                    luser_id_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(4))
                    ' Convert.ToDateTime throws on a NULL date or time. Because the whole read
                    ' loop finishes before any insert, such a row aborts the routine through the
                    ' outer Catch with nothing inserted from this branch.
                    lCreated_Date_1_3(lCtr) = Convert.ToDateTime(dtEnrolledStudent.Rows(lCtr).Item(5))
                    lCreated_Time_1_3(lCtr) = Convert.ToDateTime(dtEnrolledStudent.Rows(lCtr).Item(6))
                    lacademic_year_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(7))
                    lTerm_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(8))
                    luserclass_1_3(lCtr) = Convert.ToString(dtEnrolledStudent.Rows(lCtr).Item(9))

                Next lCtr

                For lCtr2 = 0 To lENumber - 1

                    ' The two Date values go in as quoted text produced by implicit conversion in
                    ' the current culture's format, while the text values are escaped as
                    ' elsewhere.
                    v11DataAdapter.InsertCommand.CommandText = _
                        "INSERT INTO " & my_rpt_table & "(fStudentEnrolledNo ," & _
                        "fStudentNo, fStudentName ," & _
                        "fTermCode,fUserID," & _
                        "fCreatedDate,fCreatedTime," & _
                        "fAcademicYear,fTerm," & _
                        "fClass)" & _
                        "VALUES('" & lstudent_Enrolled_No_1_3(lCtr2).Replace("'", "''") & "' , '" & _
                        lstudent_No_1_3(lCtr2).Replace("'", "''") & "', '" & lstudent_Name_1_3(lCtr2).Replace("'", "''") & "', '" & _
                        lterm_Code_1_3(lCtr2).Replace("'", "''") & "', '" & luser_id_1_3(lCtr2).Replace("'", "''") & "', '" & _
                        lCreated_Date_1_3(lCtr2) & "', '" & lCreated_Time_1_3(lCtr2) & "', '" & _
                        lacademic_year_1_3(lCtr2).Replace("'", "''") & "', '" & lTerm_1_3(lCtr2).Replace("'", "''") & "', '" & _
                        luserclass_1_3(lCtr2).Replace("'", "''") & "')"

                    v11Connection.Open()
                    Try
                        v11DataAdapter.InsertCommand.ExecuteNonQuery()
                    Finally
                        v11Connection.Close()
                    End Try

                Next lCtr2

                dsEnrolledStudent_1_3.Dispose()

            Else

                Dim parent_g As String
                Dim parent_f As String
                Dim parent_m As String

                parent_g = ""
                parent_f = ""
                parent_m = ""

                ' Only Mother, Father and Guardian set a filter: Mother puts the equality on
                ' fMaternal through parent_g, Father on fPaternal through parent_f, and Guardian
                ' on fGuardian through parent_m. The other two columns get like '%', which accepts
                ' any non-null value.
                If parent_No <> "" Then

                    If parent_No = "Mother" Then

                        ' The user ID is upper-cased before it is compared, so the match depends
                        ' on how the stored parent IDs are cased wherever the database compares
                        ' text case-sensitively.
                        parent_g = " = '" & fappuserid.ToUpper.Replace("'", "''") & "' "
                        parent_f = " like '%' "
                        parent_m = " like '%' "

                    ElseIf parent_No = "Father" Then

                        parent_f = " = '" & fappuserid.ToUpper.Replace("'", "''") & "' "
                        parent_g = " like '%' "
                        parent_m = " like '%' "

                    ElseIf parent_No = "Guardian" Then

                        parent_m = " = '" & fappuserid.ToUpper.Replace("'", "''") & "' "
                        parent_g = " like '%' "
                        parent_f = " like '%' "

                    End If

                Else

                    parent_g = " like '%' "
                    parent_f = " like '%' "
                    parent_m = " like '%' "

                End If

                Dim dsParent_1_3 As New Data.DataSet
                Dim dtParent_1_3 As Data.DataTable
                Dim lSNumber_1_3 As Integer
                Dim lCtr10 As Integer
                Dim lStudentNo_1_3() As String
                Dim lENumber_1_3 As Integer
                Dim lCtr11 As Integer
                Dim lCtr12 As Integer
                Dim lESNumber_1_3 As Integer

                Dim lstudent_Enrolled_No_1_3() As String
                Dim lstudent_No_1_3() As String
                Dim lstudent_Name_1_3() As String
                Dim lterm_Code_1_3() As String
                Dim luser_id_1_3() As String
                Dim lCreated_Date_1_3() As Date
                Dim lCreated_Time_1_3() As Date
                Dim lacademic_year_1_3() As String
                Dim lTerm_1_3() As String
                Dim luserclass_1_3() As String


                ' Yields the student numbers linked to this parent. A parent with no linked
                ' students gives zero rows, so every loop below does nothing and no insert is
                ' made.
                v11DataAdapter.SelectCommand.CommandText = _
                    "SELECT fStudentNo FROM tbStudent WHERE " & _
                    " fMaternal " & parent_g & _
                    " and fPaternal " & parent_f & _
                    " and fGuardian " & parent_m
                v11DataAdapter.Fill(dsParent_1_3)

                dtParent_1_3 = dsParent_1_3.Tables(0)
                lSNumber_1_3 = dtParent_1_3.Rows.Count
                ReDim lStudentNo_1_3(lSNumber_1_3 - 1)


                For lCtr10 = 0 To lSNumber_1_3 - 1
                    lStudentNo_1_3(lCtr10) = Convert.ToString(dtParent_1_3.Rows(lCtr10).Item(0))
                Next lCtr10


                ' The enrolment arrays have fixed room for 420 rows across all of the parent's
                ' students together. Because lctr_parentstud_1_3 keeps counting from one student
                ' to the next, a 421st row raises an index error. The outer Catch reports it
                ' before any insert from this branch has run.
                lESNumber_1_3 = 420
                ReDim lstudent_Enrolled_No_1_3(lESNumber_1_3 - 1)
                ReDim lstudent_No_1_3(lESNumber_1_3 - 1)
                ReDim lstudent_Name_1_3(lESNumber_1_3 - 1)
                ReDim lterm_Code_1_3(lESNumber_1_3 - 1)
                ReDim luser_id_1_3(lESNumber_1_3 - 1)
                ReDim lCreated_Date_1_3(lESNumber_1_3 - 1)
                ReDim lCreated_Time_1_3(lESNumber_1_3 - 1)
                ReDim lacademic_year_1_3(lESNumber_1_3 - 1)
                ReDim lTerm_1_3(lESNumber_1_3 - 1)
                ReDim luserclass_1_3(lESNumber_1_3 - 1)

                Dim lctr_parentstud_1_3 As Integer
                lctr_parentstud_1_3 = 0
                lENumber_1_3 = 0

                ' Runs one query per student number, and each student's enrolments are appended
                ' after the previous student's, with lctr_parentstud_1_3 as the next free slot.
                ' For example, two students with 3 and 2 enrolments fill slots 0 to 4 and leave
                ' the counter at 5.
                For lCtr11 = 0 To lSNumber_1_3 - 1
                    Dim dsEnrolledStudent_1_3 As New Data.DataSet


                    ' Unlike the other branch, this reads tbEnrolledStudent rather than my_table
                    ' and applies no term, year, user or date filter and no ordering.
                    v11DataAdapter.SelectCommand.CommandText = _
                        "SELECT * FROM tbEnrolledStudent WHERE fStudentNo = '" & lStudentNo_1_3(lCtr11).Replace("'", "''") & "'"

                    v11DataAdapter.Fill(dsEnrolledStudent_1_3)
                    dtEnrolledStudent = dsEnrolledStudent_1_3.Tables(0)
                    lENumber_1_3 = dtEnrolledStudent.Rows.Count

                    Dim lctr_enrolled_1_3 As Integer


                    If lENumber_1_3 > 0 Then

                        For lctr_enrolled_1_3 = 0 To lENumber_1_3 - 1

                            lstudent_Enrolled_No_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(0))
                            lstudent_No_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(1))
                            lstudent_Name_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(2))
                            lterm_Code_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(3))
                            luser_id_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(4))
                            lCreated_Date_1_3(lctr_parentstud_1_3) = Convert.ToDateTime(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(5))
                            lCreated_Time_1_3(lctr_parentstud_1_3) = Convert.ToDateTime(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(6))
                            lacademic_year_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(7))
                            lTerm_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(8))
                            luserclass_1_3(lctr_parentstud_1_3) = Convert.ToString(dtEnrolledStudent.Rows(lctr_enrolled_1_3).Item(9))

                            lctr_parentstud_1_3 = lctr_parentstud_1_3 + 1

                        Next lctr_enrolled_1_3

                    End If

                    ' A fresh DataSet per student keeps Fill from appending this student's rows to
                    ' the previous student's table.
                    dsEnrolledStudent_1_3.Dispose()

                Next lCtr11

                ' Only the filled slots 0 to lctr_parentstud_1_3 - 1 are inserted. The unused
                ' array entries are Nothing, and calling Replace on them would throw.
                For lCtr12 = 0 To lctr_parentstud_1_3 - 1

                    v11DataAdapter.InsertCommand.CommandText = _
                        "INSERT INTO " & my_rpt_table & "(fStudentEnrolledNo ," & _
                        "fStudentNo, fStudentName ," & _
                        "fTermCode,fUserID," & _
                        "fCreatedDate,fCreatedTime," & _
                        "fAcademicYear,fTerm," & _
                        "fClass)" & _
                        "VALUES('" & lstudent_Enrolled_No_1_3(lCtr12).Replace("'", "''") & "' , '" & _
                        lstudent_No_1_3(lCtr12).Replace("'", "''") & "', '" & lstudent_Name_1_3(lCtr12).Replace("'", "''") & "', '" & _
                        lterm_Code_1_3(lCtr12).Replace("'", "''") & "', '" & luser_id_1_3(lCtr12).Replace("'", "''") & "', '" & _
                        lCreated_Date_1_3(lCtr12) & "', '" & lCreated_Time_1_3(lCtr12) & "', '" & _
                        lacademic_year_1_3(lCtr12).Replace("'", "''") & "', '" & lTerm_1_3(lCtr12).Replace("'", "''") & "', '" & _
                        luserclass_1_3(lCtr12).Replace("'", "''") & "')"

                    v11Connection.Open()
                    Try
                        v11DataAdapter.InsertCommand.ExecuteNonQuery()
                    Finally
                        v11Connection.Close()
                    End Try

                Next lCtr12

            End If

        Catch ex As Exception

            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Get Enrolled Students")

        End Try


    End Sub

    ''' <summary>
    ''' Each lookup handler in this file follows the same steps. It sets lov_type, lov_Table and
    ''' lov_add, then shows me_LOV modally. Only on OK does it copy lov_ID and lov_Name into the
    ''' form. Cancelling or closing the dialog leaves the fields unchanged, and the lov_ values must
    ''' be set before ShowDialog because they are shared with the dialog.
    ''' </summary>
    Private Sub cmdSt_No_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_No.Click

        lov_type = "Student"
        lov_Table = "tbStudent"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_No.Text = lov_ID
        lblStudentNom.Text = lov_Name

        ' Called only after a confirmed choice, and after txtSt_No and lblStudentNom already hold
        ' the new values.
        FindStudentPicture()


    End Sub

    ''' <summary>
    ''' lov_ID goes to the code box and lov_Name to the matching _Name box, the pattern every
    ''' remaining picker except blood group repeats.
    ''' </summary>
    Private Sub cmdSt_Health_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Health.Click

        lov_type = "Physical Status"
        lov_Table = "tbPhysicalStatus"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Health.Text = lov_ID
        txtSt_Health_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Allergies_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Allergies.Click

        lov_type = "Allergies"
        lov_Table = "tbAllergies"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Allergies.Text = lov_ID
        txtSt_Allergies_Name.Text = lov_Name


    End Sub

    ''' <summary>
    ''' Unlike the other lookups, only the name is kept, in txtSt_BloodGroup, and lov_ID is not
    ''' stored anywhere on the form.
    ''' </summary>
    Private Sub cmdSt_BloodGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_BloodGroup.Click

        lov_type = "Blood Group"
        lov_Table = "tbBloodGroup"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_BloodGroup.Text = lov_Name

    End Sub

    Private Sub cmdSt_SpDiet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_SpDiet.Click

        lov_type = "Special Diet"
        lov_Table = "tbSpecialDiet"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_SpDiet.Text = lov_ID
        txtSt_SpDiet_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Maternal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Maternal.Click

        lov_type = "Maternal"
        lov_Table = "tbMother"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Maternal.Text = lov_ID
        txtSt_Maternal_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Paternal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Paternal.Click

        lov_type = "Paternal"
        lov_Table = "tbFather"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Paternal.Text = lov_ID
        txtSt_Paternal_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Guardian_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Guardian.Click

        lov_type = "Guardian"
        lov_Table = "tbGuardian"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Guardian.Text = lov_ID
        txtSt_Guardian_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_PrSch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_PrSch.Click

        lov_type = "School"
        lov_Table = "tbSchool"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_PrSch.Text = lov_ID
        txtSt_PrSch_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Religion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Religion.Click

        lov_type = "Religion"
        lov_Table = "tbReligion"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Religion.Text = lov_ID
        txtSt_Religion_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Person_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Person.Click

        lov_type = "Personality"
        lov_Table = "tbPersonality"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Person.Text = lov_ID
        txtSt_Person_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Country_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Country.Click

        lov_type = "Nationality"
        lov_Table = "tbNationality"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Country.Text = lov_ID
        txtSt_Country_Name.Text = lov_Name

    End Sub

    ''' <summary>
    ''' District, city and suburb are chosen independently; nothing here checks that a chosen suburb
    ''' or city belongs to the chosen district.
    ''' </summary>
    Private Sub cmdSt_District_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_District.Click

        lov_type = "District"
        lov_Table = "tbDistrict"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_District.Text = lov_ID
        txtSt_District_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_City_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_City.Click

        lov_type = "City or Town"
        lov_Table = "tbCityTown"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_City.Text = lov_ID
        txtSt_City_Name.Text = lov_Name

    End Sub

    Private Sub cmdSt_Suburb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSt_Suburb.Click

        lov_type = "Suburb"
        lov_Table = "tbSuburb"
        lov_add = False
        Dim myForm As New me_LOV
        If myForm.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtSt_Suburb.Text = lov_ID
        txtSt_Suburb_Name.Text = lov_Name

    End Sub


End Class
