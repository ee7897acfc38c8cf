' Reads one term's per-student results from tbTermResults, works out each student's overall
' percentage, grade and remark, and writes one row per student into rptTermSummary. GetTermSummary
' does this in three passes. It fills a DataSet with a SELECT filtered on txtre_termcode. It
' copies every column into parallel arrays indexed by row position. It then runs a second loop
' that builds and executes one INSERT per student. The form's v11DataAdapter and v11Connection
' carry both statements, and term_summary_student_display decides which identifier fills the
' student-name column. Any exception in any pass ends the whole run with a message box.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

    ' GenerateTerm Summary a summary based on subjects offered and generates term averages


    Private Sub GetTermSummary()
        ' The conversion loop reads every row before the insert loop starts, so a failure there
        ' inserts nothing. A failure during inserts keeps the rows already written.
        Try
            Dim v11ds As New DataSet
            ' The column order of this SELECT is the contract for every Item(n) index below. Each
            ' subject k from 1 to 12 takes six consecutive columns starting at 6*(k-1): Total,
            ' Part1, Part2, Grade, Position, Remark. Indices 72 to 78 then hold the sum, expected
            ' sum, position, aggregate, name, student number and enrolled number. Reordering or
            ' inserting a column shifts every later index.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fS1_Total,fS1_Part1,fS1_Part2,fS1_Grade,fS1_Position, fS1_Remark, fS2_Total,fS2_Part1,fS2_Part2,fS2_Grade,fS2_Position, fS2_Remark, " & _
                                                             "fS3_Total,fS3_Part1,fS3_Part2,fS3_Grade,fS3_Position, fS3_Remark,fS4_Total,fS4_Part1,fS4_Part2,fS4_Grade,fS4_Position, fS4_Remark  ,fS5_Total,fS5_Part1,fS5_Part2,fS5_Grade,fS5_Position, fS5_Remark , fS6_Total,fS6_Part1,fS6_Part2,fS6_Grade,fS6_Position, fS6_Remark,fS7_Total,fS7_Part1,fS7_Part2,fS7_Grade,fS7_Position, fS7_Remark , fS8_Total,fS8_Part1,fS8_Part2,fS8_Grade,fS8_Position, fS8_Remark, " & _
                                                             "fS9_Total,fS9_Part1,fS9_Part2,fS9_Grade,fS9_Position, fS9_Remark,fS10_Total,fS10_Part1,fS10_Part2,fS10_Grade,fS10_Position, fS10_Remark  ,fS11_Total,fS11_Part1,fS11_Part2,fS11_Grade,fS11_Position, fS11_Remark , " & _
                                                             "fS12_Total,fS12_Part1,fS12_Part2,fS12_Grade,fS12_Position, fS12_Remark,fSumMarkTotal,fExpectedSumMarkTotal,fPosition,fAggregate,fStudentName,fStudentNo,fStudentEnrolledNo " & _
                                                             "FROM tbTermResults WHERE fTermCode  ='" & Replace(txtre_termcode.Text, "'", "''") & "' ORDER BY fStudentName"
            ' Fill opens and closes the connection itself when it is closed, and it creates a
            ' single table, which Tables(0) picks up.
            v11DataAdapter.Fill(v11ds)
            Dim table As DataTable = v11ds.Tables(0)
            ' Every array below is sized with count - 1 as its upper bound. When the term has no
            ' results, count is 0 and each array is empty, so both loops are skipped and nothing
            ' is inserted.
            Dim count As Integer = table.Rows.Count

            ' define arrays to store the student results
            Dim r_s1_t(count - 1) As Double
            Dim r_s2_t(count - 1) As Double
            Dim r_s3_t(count - 1) As Double
            Dim r_s4_t(count - 1) As Double
            Dim r_s5_t(count - 1) As Double
            Dim r_s6_t(count - 1) As Double
            Dim r_s7_t(count - 1) As Double
            Dim r_s8_t(count - 1) As Double



            ' grade and comment
            Dim s1_grade(count - 1) As String
            ' Grade, position and remark values are kept as text and copied through unchanged.
            ' Only the totals take part in arithmetic.
            Dim s2_grade(count - 1) As String
            Dim s3_grade(count - 1) As String
            Dim s4_grade(count - 1) As String
            Dim s5_grade(count - 1) As String
            Dim s6_grade(count - 1) As String
            Dim s7_grade(count - 1) As String
            Dim s8_grade(count - 1) As String

            Dim s1_remark(count - 1) As String
            Dim s2_remark(count - 1) As String
            Dim s3_remark(count - 1) As String
            Dim s4_remark(count - 1) As String
            Dim s5_remark(count - 1) As String
            Dim s6_remark(count - 1) As String
            Dim s7_remark(count - 1) As String
            Dim s8_remark(count - 1) As String

            ' The _ct arrays receive each subject's Part2 column (offset +2), and the insert
            ' writes them back to fSx_Part2.
            Dim r_s1_ct(count - 1) As Double
            Dim r_s2_ct(count - 1) As Double
            Dim r_s3_ct(count - 1) As Double
            Dim r_s4_ct(count - 1) As Double
            Dim r_s5_ct(count - 1) As Double
            Dim r_s6_ct(count - 1) As Double
            Dim r_s7_ct(count - 1) As Double
            Dim r_s8_ct(count - 1) As Double

            ' The _cp1 arrays receive each subject's Part1 column (offset +1), and the insert
            ' writes them back to fSx_Part1.
            Dim r_s1_cp1(count - 1) As Double
            Dim r_s2_cp1(count - 1) As Double
            Dim r_s3_cp1(count - 1) As Double
            Dim r_s4_cp1(count - 1) As Double
            Dim r_s5_cp1(count - 1) As Double
            Dim r_s6_cp1(count - 1) As Double
            Dim r_s7_cp1(count - 1) As Double
            Dim r_s8_cp1(count - 1) As Double

            Dim r_s1_pos(count - 1) As String
            Dim r_s2_pos(count - 1) As String
            Dim r_s3_pos(count - 1) As String
            Dim r_s4_pos(count - 1) As String
            Dim r_s5_pos(count - 1) As String
            Dim r_s6_pos(count - 1) As String
            Dim r_s7_pos(count - 1) As String
            Dim r_s8_pos(count - 1) As String

            ' Subjects 9 to 12 follow the same pattern, starting at column 48.
            Dim r_s9_t(count - 1) As Double
            Dim r_s10_t(count - 1) As Double
            Dim r_s11_t(count - 1) As Double
            Dim r_s12_t(count - 1) As Double


            Dim s9_grade(count - 1) As String
            Dim s10_grade(count - 1) As String
            Dim s11_grade(count - 1) As String
            Dim s12_grade(count - 1) As String

            Dim s9_remark(count - 1) As String
            Dim s10_remark(count - 1) As String
            Dim s11_remark(count - 1) As String
            Dim s12_remark(count - 1) As String

            Dim r_s9_ct(count - 1) As Double
            Dim r_s10_ct(count - 1) As Double
            Dim r_s11_ct(count - 1) As Double
            Dim r_s12_ct(count - 1) As Double

            Dim r_s9_cp1(count - 1) As Double
            Dim r_s10_cp1(count - 1) As Double
            Dim r_s11_cp1(count - 1) As Double
            Dim r_s12_cp1(count - 1) As Double

            Dim r_s9_pos(count - 1) As String
            Dim r_s10_pos(count - 1) As String
            Dim r_s11_pos(count - 1) As String
            Dim r_s12_pos(count - 1) As String


            ' Both values come from columns 72 and 73. The expected total is the divisor used to
            ' scale the average to a percentage.
            Dim r_SumMark_t(count - 1) As Double
            Dim r_ex_SumMark_t(count - 1) As Double

            ' r_PositionText holds fPosition (column 74). r_Position holds fAggregate (column 75),
            ' and the insert writes it back to fAggregate, not fPosition.
            Dim r_PositionText(count - 1) As String
            Dim r_Position(count - 1) As Integer

            Dim r_name(count - 1) As String

            ' The three arrays that are computed here rather than read: the percentage average,
            ' and the grade and remark derived from it.
            Dim average(count - 1) As Double
            Dim c_grade(count - 1) As String
            Dim c_cmt(count - 1) As String

            For i = 0 To count - 1
                r_s1_t(i) = Convert.ToDouble(table.Rows(i).Item(0))
                r_s2_t(i) = Convert.ToDouble(table.Rows(i).Item(6))
                r_s3_t(i) = Convert.ToDouble(table.Rows(i).Item(12))
                r_s4_t(i) = Convert.ToDouble(table.Rows(i).Item(18))
                r_s5_t(i) = Convert.ToDouble(table.Rows(i).Item(24))
                r_s6_t(i) = Convert.ToDouble(table.Rows(i).Item(30))
                r_s7_t(i) = Convert.ToDouble(table.Rows(i).Item(36))
                r_s8_t(i) = Convert.ToDouble(table.Rows(i).Item(42))


                s1_grade(i) = Convert.ToString(table.Rows(i).Item(3))
                s2_grade(i) = Convert.ToString(table.Rows(i).Item(9))
                s3_grade(i) = Convert.ToString(table.Rows(i).Item(15))
                s4_grade(i) = Convert.ToString(table.Rows(i).Item(21))
                s5_grade(i) = Convert.ToString(table.Rows(i).Item(27))
                s6_grade(i) = Convert.ToString(table.Rows(i).Item(33))
                s7_grade(i) = Convert.ToString(table.Rows(i).Item(39))
                s8_grade(i) = Convert.ToString(table.Rows(i).Item(45))

                s1_remark(i) = Convert.ToString(table.Rows(i).Item(5))
                s2_remark(i) = Convert.ToString(table.Rows(i).Item(11))
                s3_remark(i) = Convert.ToString(table.Rows(i).Item(17))
                s4_remark(i) = Convert.ToString(table.Rows(i).Item(23))
                s5_remark(i) = Convert.ToString(table.Rows(i).Item(29))
                s6_remark(i) = Convert.ToString(table.Rows(i).Item(35))
                s7_remark(i) = Convert.ToString(table.Rows(i).Item(41))
                s8_remark(i) = Convert.ToString(table.Rows(i).Item(47))

                ' Part2 sits at offset +2 in each group of six, e.g. subject 3 at 6*2+2 = 14.
                r_s1_ct(i) = Convert.ToDouble(table.Rows(i).Item(2))
                r_s2_ct(i) = Convert.ToDouble(table.Rows(i).Item(8))
                r_s3_ct(i) = Convert.ToDouble(table.Rows(i).Item(14))
                r_s4_ct(i) = Convert.ToDouble(table.Rows(i).Item(20))
                r_s5_ct(i) = Convert.ToDouble(table.Rows(i).Item(26))
                r_s6_ct(i) = Convert.ToDouble(table.Rows(i).Item(32))
                r_s7_ct(i) = Convert.ToDouble(table.Rows(i).Item(38))
                r_s8_ct(i) = Convert.ToDouble(table.Rows(i).Item(44))

                ' Part1 sits at offset +1 in each group of six, e.g. subject 8 at 6*7+1 = 43.
                r_s1_cp1(i) = Convert.ToDouble(table.Rows(i).Item(1))
                r_s2_cp1(i) = Convert.ToDouble(table.Rows(i).Item(7))
                r_s3_cp1(i) = Convert.ToDouble(table.Rows(i).Item(13))
                r_s4_cp1(i) = Convert.ToDouble(table.Rows(i).Item(19))
                r_s5_cp1(i) = Convert.ToDouble(table.Rows(i).Item(25))
                r_s6_cp1(i) = Convert.ToDouble(table.Rows(i).Item(31))
                r_s7_cp1(i) = Convert.ToDouble(table.Rows(i).Item(37))
                r_s8_cp1(i) = Convert.ToDouble(table.Rows(i).Item(43))

                r_s1_pos(i) = Convert.ToString(table.Rows(i).Item(4))
                r_s2_pos(i) = Convert.ToString(table.Rows(i).Item(10))
                r_s3_pos(i) = Convert.ToString(table.Rows(i).Item(16))
                r_s4_pos(i) = Convert.ToString(table.Rows(i).Item(22))
                r_s5_pos(i) = Convert.ToString(table.Rows(i).Item(28))
                r_s6_pos(i) = Convert.ToString(table.Rows(i).Item(34))
                r_s7_pos(i) = Convert.ToString(table.Rows(i).Item(40))
                r_s8_pos(i) = Convert.ToString(table.Rows(i).Item(46))

                ' Subject 9 starts at 6*8 = 48, so its Total, Part1, Part2, Grade, Position and
                ' Remark are columns 48 to 53. Subjects 10 to 12 step by 6.
                r_s9_t(i) = Convert.ToDouble(table.Rows(i).Item(48))
                r_s10_t(i) = Convert.ToDouble(table.Rows(i).Item(54))
                r_s11_t(i) = Convert.ToDouble(table.Rows(i).Item(60))
                r_s12_t(i) = Convert.ToDouble(table.Rows(i).Item(66))


                s9_grade(i) = Convert.ToString(table.Rows(i).Item(51))
                s10_grade(i) = Convert.ToString(table.Rows(i).Item(57))
                s11_grade(i) = Convert.ToString(table.Rows(i).Item(63))
                s12_grade(i) = Convert.ToString(table.Rows(i).Item(69))

                s9_remark(i) = Convert.ToString(table.Rows(i).Item(53))
                s10_remark(i) = Convert.ToString(table.Rows(i).Item(59))
                s11_remark(i) = Convert.ToString(table.Rows(i).Item(65))
                s12_remark(i) = Convert.ToString(table.Rows(i).Item(71))

                r_s9_ct(i) = Convert.ToDouble(table.Rows(i).Item(50))
                r_s10_ct(i) = Convert.ToDouble(table.Rows(i).Item(56))
                r_s11_ct(i) = Convert.ToDouble(table.Rows(i).Item(62))
                r_s12_ct(i) = Convert.ToDouble(table.Rows(i).Item(68))

                r_s9_cp1(i) = Convert.ToDouble(table.Rows(i).Item(49))
                r_s10_cp1(i) = Convert.ToDouble(table.Rows(i).Item(55))
                r_s11_cp1(i) = Convert.ToDouble(table.Rows(i).Item(61))
                r_s12_cp1(i) = Convert.ToDouble(table.Rows(i).Item(67))

                r_s9_pos(i) = Convert.ToString(table.Rows(i).Item(52))
                r_s10_pos(i) = Convert.ToString(table.Rows(i).Item(58))
                r_s11_pos(i) = Convert.ToString(table.Rows(i).Item(64))
                r_s12_pos(i) = Convert.ToString(table.Rows(i).Item(70))

                ' Columns 72 and 73 are read as Double, and column 74 is read as text.
                r_SumMark_t(i) = Convert.ToDouble(table.Rows(i).Item(72))
                r_ex_SumMark_t(i) = Convert.ToDouble(table.Rows(i).Item(73))
                r_PositionText(i) = Convert.ToString(table.Rows(i).Item(74))
                ' Convert.ToInt16 limits the aggregate to -32768..32767 and rounds fractional
                ' values. A larger value raises OverflowException and ends the run.
                r_Position(i) = Convert.ToInt16(table.Rows(i).Item(75))

                r_name(i) = Convert.ToString(table.Rows(i).Item(76))

                ' The average divides the sum of all twelve subject totals by one hundredth of the
                ' expected total, giving a percentage. For example, totals summing to 540 against
                ' an expected 1200 give 540 / 12 = 45. Because these are Doubles, an expected
                ' total of 0 gives Infinity or NaN rather than an exception, and that value is
                ' passed on to GetGrade and GetRemark.
                average(i) = (r_s12_t(i) + r_s11_t(i) + r_s10_t(i) + r_s9_t(i) + r_s8_t(i) + r_s7_t(i) + r_s6_t(i) + r_s5_t(i) + r_s4_t(i) + r_s3_t(i) + r_s2_t(i) + r_s1_t(i)) / (r_ex_SumMark_t(i) / 100)

                ' The overall grade and remark come from the computed average, not from any stored
                ' per-subject grade.
                c_grade(i) = GetGrade(average(i))

                c_cmt(i) = GetRemark(average(i))

                ' The label stored in fStudentName is chosen per row. "Name" keeps the name from
                ' column 76. "ID" uses fStudentNo from column 77. Any other value, including an
                ' empty setting, uses fStudentEnrolledNo from column 78. Rows stay in the name
                ' order from the SELECT whichever label is used.
                If (term_summary_student_display = "Name") Then

                    ' the student name is already loaded

                ElseIf (term_summary_student_display = "ID") Then

                    ' The student number replaces the name in r_name, so the insert writes it into
                    ' fStudentName.
                    r_name(i) = Convert.ToString(table.Rows(i).Item(77))

                Else

                    ' This is the fallback for every setting other than "Name" and "ID".
                    r_name(i) = Convert.ToString(table.Rows(i).Item(78))

                End If

            Next


            ' The second loop walks the same indices, so array position s is the same student
            ' across all the parallel arrays.
            For s = 0 To count - 1

                ' The statement is rebuilt as literal SQL for each student, with values in the
                ' same subject-by-subject order as the column list. Numbers are concatenated as
                ' text inside quotes and left to the database to convert. Every text value passes
                ' through Replace so an apostrophe becomes two and cannot end the literal early.
                ' The last eight values are the sum, expected sum, position text, aggregate,
                ' display label, average, grade and remark. Rows are only appended here, and
                ' nothing in this method removes earlier rows from rptTermSummary.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO rptTermSummary(fS1_Total,fS1_Part1,fS1_Part2,fS1_Grade,fS1_Position, fS1_Remark, " & _
                                                                "fS2_Total,fS2_Part1,fS2_Part2,fS2_Grade,fS2_Position, fS2_Remark, " & _
                                                               "fS3_Total,fS3_Part1,fS3_Part2,fS3_Grade,fS3_Position, fS3_Remark," & _
                                                               "fS4_Total,fS4_Part1,fS4_Part2,fS4_Grade,fS4_Position, fS4_Remark  ,fS5_Total,fS5_Part1,fS5_Part2,fS5_Grade,fS5_Position, fS5_Remark ," & _
                                                               " fS6_Total,fS6_Part1,fS6_Part2,fS6_Grade,fS6_Position, fS6_Remark,fS7_Total,fS7_Part1,fS7_Part2,fS7_Grade,fS7_Position, fS7_Remark ," & _
                                                               " fS8_Total,fS8_Part1,fS8_Part2,fS8_Grade,fS8_Position, fS8_Remark," & _
                                                               " fS9_Total,fS9_Part1,fS9_Part2,fS9_Grade,fS9_Position, fS9_Remark,fS10_Total,fS10_Part1,fS10_Part2,fS10_Grade,fS10_Position, fS10_Remark  ," & _
                                                               "fS11_Total,fS11_Part1,fS11_Part2,fS11_Grade,fS11_Position, fS11_Remark , fS12_Total,fS12_Part1,fS12_Part2,fS12_Grade,fS12_Position, fS12_Remark,fSumMarkTotal,fExpectedSumMarkTotal,fPosition,fAggregate,fStudentName,fAverage,fGrade,fRemark)" & _
                                                              "VALUES('" & r_s1_t(s) & "' , '" & r_s1_cp1(s) & "', '" & r_s1_ct(s) & "', '" & Replace(s1_grade(s), "'", "''") & "', '" & Replace(r_s1_pos(s), "'", "''") & "', '" & Replace(s1_remark(s), "'", "''") & "', '" & _
                                                              r_s2_t(s) & "', '" & r_s2_cp1(s) & "', '" & r_s2_ct(s) & "', '" & Replace(s2_grade(s), "'", "''") & "', '" & Replace(r_s2_pos(s), "'", "''") & "', '" & Replace(s2_remark(s), "'", "''") & "', '" & _
                                                              r_s3_t(s) & "', '" & r_s3_cp1(s) & "', '" & r_s3_ct(s) & "', '" & Replace(s3_grade(s), "'", "''") & "', '" & Replace(r_s3_pos(s), "'", "''") & "', '" & Replace(s3_remark(s), "'", "''") & "', '" & _
                                                              r_s4_t(s) & "', '" & r_s4_cp1(s) & "', '" & r_s4_ct(s) & "', '" & Replace(s4_grade(s), "'", "''") & "', '" & Replace(r_s4_pos(s), "'", "''") & "', '" & Replace(s4_remark(s), "'", "''") & "', '" & _
                                                              r_s5_t(s) & "', '" & r_s5_cp1(s) & "', '" & r_s5_ct(s) & "', '" & Replace(s5_grade(s), "'", "''") & "', '" & Replace(r_s5_pos(s), "'", "''") & "', '" & Replace(s5_remark(s), "'", "''") & "', '" & _
                                                              r_s6_t(s) & "', '" & r_s6_cp1(s) & "', '" & r_s6_ct(s) & "', '" & Replace(s6_grade(s), "'", "''") & "', '" & Replace(r_s6_pos(s), "'", "''") & "', '" & Replace(s6_remark(s), "'", "''") & "', '" & _
                                                              r_s7_t(s) & "', '" & r_s7_cp1(s) & "', '" & r_s7_ct(s) & "', '" & Replace(s7_grade(s), "'", "''") & "', '" & Replace(r_s7_pos(s), "'", "''") & "', '" & Replace(s7_remark(s), "'", "''") & "', '" & _
                                                              r_s8_t(s) & "', '" & r_s8_cp1(s) & "', '" & r_s8_ct(s) & "', '" & Replace(s8_grade(s), "'", "''") & "', '" & Replace(r_s8_pos(s), "'", "''") & "', '" & Replace(s8_remark(s), "'", "''") & "', '" & _
                                                              r_s9_t(s) & "', '" & r_s9_cp1(s) & "', '" & r_s9_ct(s) & "', '" & Replace(s9_grade(s), "'", "''") & "', '" & Replace(r_s9_pos(s), "'", "''") & "', '" & Replace(s9_remark(s), "'", "''") & "', '" & _
                                                              r_s10_t(s) & "', '" & r_s10_cp1(s) & "', '" & r_s10_ct(s) & "', '" & Replace(s10_grade(s), "'", "''") & "', '" & Replace(r_s10_pos(s), "'", "''") & "', '" & Replace(s10_remark(s), "'", "''") & "', '" & _
                                                              r_s11_t(s) & "', '" & r_s11_cp1(s) & "', '" & r_s11_ct(s) & "', '" & Replace(s11_grade(s), "'", "''") & "', '" & Replace(r_s11_pos(s), "'", "''") & "', '" & Replace(s11_remark(s), "'", "''") & "', '" & _
                                                              r_s12_t(s) & "', '" & r_s12_cp1(s) & "', '" & r_s12_ct(s) & "', '" & Replace(s12_grade(s), "'", "''") & "', '" & Replace(r_s12_pos(s), "'", "''") & "', '" & Replace(s12_remark(s), "'", "''") & "', '" & _
                                                              r_SumMark_t(s) & "', '" & r_ex_SumMark_t(s) & "', '" & Replace(r_PositionText(s), "'", "''") & "', '" & r_Position(s) & "', '" & Replace(r_name(s), "'", "''") & "', '" & average(s) & "', '" & Replace(c_grade(s), "'", "''") & "', '" & Replace(c_cmt(s), "'", "''") & "')"
                ' The connection is opened and closed around each single insert. If
                ' ExecuteNonQuery throws, Close is skipped, which is why the Catch block checks
                ' the state.
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            Next s

            ' The DataSet is disposed only on the success path, and only after both loops have
            ' finished.
            v11ds.Dispose()

        Catch ex As Exception
            ' Closing only when the state is Open leaves the connection ready for the next call
            ' whether the failure came during Fill, conversion or an insert.
            If (v11Connection.State = ConnectionState.Open) Then
                v11Connection.Close()
            End If
            ' The exception's message is shown with the title "Get Term Summary". The method then
            ' returns normally, so the caller cannot tell from the return whether the summary was
            ' written in full, in part or not at all.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Summary")
        End Try
    End Sub

End Class
