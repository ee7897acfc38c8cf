' Builds the data behind a terminal report. It clears rptTermResults, reads the term's results for
' one student or a filtered set of students, derives an average, grade and remark for each, writes
' every row back into rptTermResults, and then attaches each student's photo. GetTerminalReport
' runs these steps in a fixed order, because the photo updates find report rows by student number
' and so need the inserts to have run first. Values move between the steps through parallel arrays
' indexed by result row, all sized from one row count. Any exception stops the remaining steps and
' is shown in a message box.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.IO
Imports System.Data.SqlClient
Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Needs the term code in txtre_termcode. A non-empty txtre_StudNo selects single-student mode,
    ''' in which the other filter controls are ignored; otherwise every filter control on the form
    ''' narrows the term's rows.
    ''' </summary>
    Private Sub GetTerminalReport()
        Try
            ' Doubles each single quote so a value can sit inside a quoted SQL literal, for
            ' example O'Neil becomes O''Neil. Every text value built into these statements passes
            ' through it; numbers and dates are inserted without it.
            Dim sqlText As Func(Of String, String) = Function(value As String) Replace(value, "'", "''")

            ' Empties the report table first, so it holds only the rows from this run. Without it,
            ' rows from an earlier report would be printed again.
            Me.myDataAdapter.DeleteCommand.CommandText = "DELETE * FROM rptTermResults"
            Me.myConnection.Open()
            Me.myDataAdapter.DeleteCommand.ExecuteNonQuery()
            ' The connection is opened only around the single statement, and the Catch block
            ' closes it again if the delete throws.
            Me.myConnection.Close()

            Dim myData As New DataSet
            Dim myTable As DataTable

            'Get Number of students on roll
            Me.v11DataAdapter.SelectCommand.CommandText = "select * from tbtermresults where ftermcode='" & sqlText(Me.txtre_termcode.Text) & "'"
            ' Fill creates the table in the new DataSet, so Tables(0) below is the result of this
            ' query.
            Me.v11DataAdapter.Fill(myData)
            myTable = myData.Tables(0)
            ' Counts every row stored for the term, before any filter is applied, so noOnRoll is
            ' the same whichever mode is used.
            noOnRoll = myTable.Rows.Count
            myData.Dispose()



            Dim myTermData As New DataSet
            Dim myTermTable As DataTable

            'Get Terminal Report for this term

            If Me.txtre_StudNo.Text <> "" Then
                ' Single-student mode takes the columns in exactly the order that the index-based
                ' reads in the loop below rely on. Any change here must shift those indexes to
                ' match.
                Me.v11DataAdapter.SelectCommand.CommandText = "SELECT fS1_Total,fS1_Part1,fS1_Part2,fS1_Grade,fS1_Position, " & _
                                                            "fS1_Remark, fS2_Total,fS2_Part1,fS2_Part2,fS2_Grade,fS2_Position," & _
                                                            "fS2_Remark , fS3_Total,fS3_Part1,fS3_Part2,fS3_Grade,fS3_Position, " & _
                                                            "fS3_Remark,fS4_Total,fS4_Part1,fS4_Part2,fS4_Grade,fS4_Position, " & _
                                                            "fS4_Remark  ,fS5_Total,fS5_Part1,fS5_Part2,fS5_Grade,fS5_Position, " & _
                                                            "fS5_Remark , fS6_Total,fS6_Part1,fS6_Part2,fS6_Grade,fS6_Position, " & _
                                                            "fS6_Remark,fS7_Total,fS7_Part1,fS7_Part2,fS7_Grade,fS7_Position, " & _
                                                            "fS7_Remark , fS8_Total,fS8_Part1,fS8_Part2,fS8_Grade, fS8_Position, " & _
                                                            "fS8_Remark, fS9_Total,fS9_Part1,fS9_Part2,fS9_Grade,fS9_Position, " & _
                                                            "fS9_Remark,fS10_Total,fS10_Part1,fS10_Part2,fS10_Grade,fS10_Position, " & _
                                                            "fS10_Remark  ,fS11_Total,fS11_Part1,fS11_Part2,fS11_Grade,fS11_Position, " & _
                                                            "fS11_Remark , fS12_Total,fS12_Part1,fS12_Part2,fS12_Grade,fS12_Position, " & _
                                                            "fS12_Remark,fSumMarkTotal,fExpectedSumMarkTotal,fPosition,fAggregate,fStudentName," & _
                                                            "fStudentNo ,fNextClass ,fTermCode , fAttendance, fExpectedAttendance, " & _
                                                            "fConduct,fAttitude ,fInterest ,fClassTeacherRemarks ,fHeadTeacherRemarks ,fPromoted ," & _
                                                            "fNextTermStartDate FROM tbTermResults WHERE fStudentNo  ='" & sqlText(Me.txtre_StudNo.Text) & "' and  fTermCode  ='" & sqlText(Me.txtre_termcode.Text) & "'"
            Else
                ' Each filter is turned into a complete SQL predicate fragment that is appended
                ' after its column name, so the WHERE clause keeps the same shape whether or not
                ' the user filled the field.
                Dim promotedFilter, positionFilter, aggregateFilter As String
                Dim sumTo As Double
                promotedFilter = Me.cmbre_promoted.Text
                positionFilter = Me.cmbre_position.Text
                ' The default upper bound on fSumMarkTotal applies when txtre_sumTo is empty,
                ' zero, negative or not numeric.
                sumTo = 1200

                ' A chosen value becomes an exact match. An empty value becomes LIKE '%', which
                ' matches any non-null value, so rows whose fPromoted is NULL still drop out in
                ' that case.
                If promotedFilter <> "" Then
                    promotedFilter = " = '" & sqlText(Me.cmbre_promoted.Text) & "'"
                Else
                    promotedFilter = " like '%'"
                End If

                If positionFilter <> "" Then
                    positionFilter = " = '" & sqlText(Me.cmbre_position.Text) & "'"
                Else
                    positionFilter = " like '%'"
                End If

                ' Val reads the leading number from the text, so "7" gives " = '7'", while "" or
                ' "abc" gives 0 and falls back to the wildcard. The number is compared as a quoted
                ' literal.
                If Val(Me.cmbre_aggregate.Text) > 0 Then
                    aggregateFilter = " = '" & Val(Me.cmbre_aggregate.Text) & "'"
                Else
                    aggregateFilter = " like '%'"
                End If

                ' Val of an empty or non-numeric txtre_sumTo is 0, which keeps the default. The
                ' lower bound below uses Val(txtre_sumFrom) directly, so an empty "from" field
                ' means 0.
                If Val(Me.txtre_sumTo.Text) > 0 Then
                    sumTo = Val(Me.txtre_sumTo.Text)
                End If

                ' Same column list and order as the single-student query, so one reading loop
                ' serves both. The free-text fields are wrapped in % on both sides, so an empty
                ' box matches any non-null value and typed text matches anywhere in the column.
                ' Rows come back sorted by student name, which is the order they are inserted into
                ' the report table.
                Me.v11DataAdapter.SelectCommand.CommandText = "SELECT fS1_Total,fS1_Part1,fS1_Part2,fS1_Grade,fS1_Position, " & _
                    "fS1_Remark, fS2_Total,fS2_Part1,fS2_Part2,fS2_Grade,fS2_Position," & _
                    "fS2_Remark , fS3_Total,fS3_Part1,fS3_Part2,fS3_Grade,fS3_Position, " & _
                    "fS3_Remark,fS4_Total,fS4_Part1,fS4_Part2,fS4_Grade,fS4_Position, " & _
                    "fS4_Remark  ,fS5_Total,fS5_Part1,fS5_Part2,fS5_Grade,fS5_Position, " & _
                    "fS5_Remark , fS6_Total,fS6_Part1,fS6_Part2,fS6_Grade,fS6_Position, " & _
                    "fS6_Remark,fS7_Total,fS7_Part1,fS7_Part2,fS7_Grade,fS7_Position, " & _
                    "fS7_Remark , fS8_Total,fS8_Part1,fS8_Part2,fS8_Grade, fS8_Position, " & _
                    "fS8_Remark, fS9_Total,fS9_Part1,fS9_Part2,fS9_Grade,fS9_Position, " & _
                    "fS9_Remark,fS10_Total,fS10_Part1,fS10_Part2,fS10_Grade,fS10_Position, " & _
                    "fS10_Remark  ,fS11_Total,fS11_Part1,fS11_Part2,fS11_Grade,fS11_Position, " & _
                    "fS11_Remark , fS12_Total,fS12_Part1,fS12_Part2,fS12_Grade,fS12_Position, " & _
                    "fS12_Remark,fSumMarkTotal,fExpectedSumMarkTotal,fPosition,fAggregate,fStudentName," & _
                    "fStudentNo ,fNextClass ,fTermCode , fAttendance, fExpectedAttendance, " & _
                    "fConduct,fAttitude ,fInterest ,fClassTeacherRemarks ,fHeadTeacherRemarks ,fPromoted ," & _
                    "fNextTermStartDate FROM tbTermResults WHERE fTermCode  ='" & sqlText(Me.txtre_termcode.Text) & "' " & _
                    "and fPromoted " & promotedFilter & " and fPosition " & positionFilter & " and fAggregate " & _
                    aggregateFilter & " and fSumMarkTotal >= " & Val(Me.txtre_sumFrom.Text) & " and fSumMarkTotal <= " & _
                    sumTo & " and fAttitude  like '%" & sqlText(Me.txtre_attitude.Text) & "%'  " & _
                    "and fConduct like '%" & sqlText(Me.txtre_conduct.Text) & "%' " & _
                    "and fInterest like '%" & sqlText(Me.txtre_interest.Text) & "%' " & _
                    "and  fClassTeacherRemarks like '%" & sqlText(Me.txtre_teacherremark.Text) & "%' " & _
                    "and fHeadTeacherRemarks like '%" & sqlText(Me.txtre_headteacherremark.Text) & "%'  ORDER BY fStudentName"

            End If

            ' Both branches fill the same adapter command, so only the query chosen above runs.
            Me.v11DataAdapter.Fill(myTermData)
            myTermTable = myTermData.Tables(0)

            Dim rc As Integer
            ' Each result column has its own array, and index i in every array refers to row i of
            ' myTermTable.
            Dim S1Total(), S2Total(), S3Total(), S4Total(), S5Total(), S6Total(), S7Total(), S8Total(), S9Total(), S10Total(), S11Total(), S12Total() As Double
            Dim S1Part1(), S2Part1(), S3Part1(), S4Part1(), S5Part1(), S6Part1(), S7Part1(), S8Part1(), S9Part1(), S10Part1(), S11Part1(), S12Part1() As Double
            Dim S1Part2(), S2Part2(), S3Part2(), S4Part2(), S5Part2(), S6Part2(), S7Part2(), S8Part2(), S9Part2(), S10Part2(), S11Part2(), S12Part2() As Double


            Dim S1Grade(), S2Grade(), S3Grade(), S4Grade(), S5Grade(), S6Grade(), S7Grade(), S8Grade(), S9Grade(), S10Grade(), S11Grade(), S12Grade() As String
            Dim S1Position(), S2Position(), S3Position(), S4Position(), S5Position(), S6Position(), S7Position(), S8Position(), S9Position(), S10Position(), S11Position(), S12Position() As String
            Dim S1Remark(), S2Remark(), S3Remark(), S4Remark(), S5Remark(), S6Remark(), S7Remark(), S8Remark(), S9Remark(), S10Remark(), S11Remark(), S12Remark() As String

            Dim fSumMarkTotal(), fExpectedSumMarkTotal() As Double
            Dim fPosition() As String
            Dim fAggregate(), fAttendance(), fExpectedAttendance() As Integer
            Dim fStudentName(), fStudentNo(), fNextClass(), fTermCode(), fConduct(), fAttitude(), fInterest(), fClassTeacherRemarks(), fHeadTeacherRemarks(), fPromoted() As String
            Dim fNextTermStartDate() As Date
            Dim fAverage(), fGrade(), fRemark() As String

            ' With zero rows, each ReDim below makes an empty array, no loop body runs, and the
            ' report table stays empty after the delete.
            rc = myTermTable.Rows.Count

            ' Every array is sized to rc - 1 as its upper bound, which gives exactly one slot per
            ' result row.
            ReDim S1Total(rc - 1)
            ReDim S1Part1(rc - 1)
            ReDim S1Part2(rc - 1)
            ReDim S1Grade(rc - 1)
            ReDim S1Position(rc - 1)
            ReDim S1Remark(rc - 1)

            ReDim S2Total(rc - 1)
            ReDim S2Part1(rc - 1)
            ReDim S2Part2(rc - 1)
            ReDim S2Grade(rc - 1)
            ReDim S2Position(rc - 1)
            ReDim S2Remark(rc - 1)

            ReDim S3Total(rc - 1)
            ReDim S3Part1(rc - 1)
            ReDim S3Part2(rc - 1)
            ReDim S3Grade(rc - 1)
            ReDim S3Position(rc - 1)
            ReDim S3Remark(rc - 1)

            ReDim S4Total(rc - 1)
            ReDim S4Part1(rc - 1)
            ReDim S4Part2(rc - 1)
            ReDim S4Grade(rc - 1)
            ReDim S4Position(rc - 1)
            ReDim S4Remark(rc - 1)

            ReDim S5Total(rc - 1)
            ReDim S5Part1(rc - 1)
            ReDim S5Part2(rc - 1)
            ReDim S5Grade(rc - 1)
            ReDim S5Position(rc - 1)
            ReDim S5Remark(rc - 1)

            ReDim S6Total(rc - 1)
            ReDim S6Part1(rc - 1)
            ReDim S6Part2(rc - 1)
            ReDim S6Grade(rc - 1)
            ReDim S6Position(rc - 1)
            ReDim S6Remark(rc - 1)

            ReDim S7Total(rc - 1)
            ReDim S7Part1(rc - 1)
            ReDim S7Part2(rc - 1)
            ReDim S7Grade(rc - 1)
            ReDim S7Position(rc - 1)
            ReDim S7Remark(rc - 1)

            ReDim S8Total(rc - 1)
            ReDim S8Part1(rc - 1)
            ReDim S8Part2(rc - 1)
            ReDim S8Grade(rc - 1)
            ReDim S8Position(rc - 1)
            ReDim S8Remark(rc - 1)

            ReDim S9Total(rc - 1)
            ReDim S9Part1(rc - 1)
            ReDim S9Part2(rc - 1)
            ReDim S9Grade(rc - 1)
            ReDim S9Position(rc - 1)
            ReDim S9Remark(rc - 1)

            ReDim S10Total(rc - 1)
            ReDim S10Part1(rc - 1)
            ReDim S10Part2(rc - 1)
            ReDim S10Grade(rc - 1)
            ReDim S10Position(rc - 1)
            ReDim S10Remark(rc - 1)

            ReDim S11Total(rc - 1)
            ReDim S11Part1(rc - 1)
            ReDim S11Part2(rc - 1)
            ReDim S11Grade(rc - 1)
            ReDim S11Position(rc - 1)
            ReDim S11Remark(rc - 1)

            ReDim S12Total(rc - 1)
            ReDim S12Part1(rc - 1)
            ReDim S12Part2(rc - 1)
            ReDim S12Grade(rc - 1)
            ReDim S12Position(rc - 1)
            ReDim S12Remark(rc - 1)

            ReDim fSumMarkTotal(rc - 1)
            ReDim fExpectedSumMarkTotal(rc - 1)
            ReDim fPosition(rc - 1)
            ReDim fAggregate(rc - 1)
            ReDim fStudentName(rc - 1)
            ReDim fStudentNo(rc - 1)
            ReDim fNextClass(rc - 1)
            ReDim fTermCode(rc - 1)
            ReDim fAttendance(rc - 1)
            ReDim fExpectedAttendance(rc - 1)
            ReDim fConduct(rc - 1)
            ReDim fAttitude(rc - 1)
            ReDim fInterest(rc - 1)
            ReDim fClassTeacherRemarks(rc - 1)
            ReDim fHeadTeacherRemarks(rc - 1)
            ReDim fPromoted(rc - 1)
            ReDim fNextTermStartDate(rc - 1)
            ReDim fAverage(rc - 1)
            ReDim fGrade(rc - 1)
            ReDim fRemark(rc - 1)

            'Retrieve FIELDS

            For i As Integer = 0 To rc - 1
                ' Columns are read by position. Subject n occupies indexes 6*(n-1) to 6*(n-1)+5 in
                ' the order Total, Part1, Part2, Grade, Position, Remark, so subject 12 starts at
                ' 66. A NULL in a numeric or date column makes Convert throw, which ends the
                ' method in the Catch block.
                S1Total(i) = Convert.ToDouble(myTermTable.Rows(i)(0))
                S1Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(1))
                S1Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(2))
                S1Grade(i) = Convert.ToString(myTermTable.Rows(i)(3))
                S1Position(i) = Convert.ToString(myTermTable.Rows(i)(4))
                S1Remark(i) = Convert.ToString(myTermTable.Rows(i)(5))

                S2Total(i) = Convert.ToDouble(myTermTable.Rows(i)(6))
                S2Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(7))
                S2Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(8))
                S2Grade(i) = Convert.ToString(myTermTable.Rows(i)(9))
                S2Position(i) = Convert.ToString(myTermTable.Rows(i)(10))
                S2Remark(i) = Convert.ToString(myTermTable.Rows(i)(11))


                S3Total(i) = Convert.ToDouble(myTermTable.Rows(i)(12))
                S3Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(13))
                S3Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(14))
                S3Grade(i) = Convert.ToString(myTermTable.Rows(i)(15))
                S3Position(i) = Convert.ToString(myTermTable.Rows(i)(16))
                S3Remark(i) = Convert.ToString(myTermTable.Rows(i)(17))

                S4Total(i) = Convert.ToDouble(myTermTable.Rows(i)(18))
                S4Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(19))
                S4Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(20))
                S4Grade(i) = Convert.ToString(myTermTable.Rows(i)(21))
                S4Position(i) = Convert.ToString(myTermTable.Rows(i)(22))
                S4Remark(i) = Convert.ToString(myTermTable.Rows(i)(23))

                S5Total(i) = Convert.ToDouble(myTermTable.Rows(i)(24))
                S5Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(25))
                S5Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(26))
                S5Grade(i) = Convert.ToString(myTermTable.Rows(i)(27))
                S5Position(i) = Convert.ToString(myTermTable.Rows(i)(28))
                S5Remark(i) = Convert.ToString(myTermTable.Rows(i)(29))

                S6Total(i) = Convert.ToDouble(myTermTable.Rows(i)(30))
                S6Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(31))
                S6Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(32))
                S6Grade(i) = Convert.ToString(myTermTable.Rows(i)(33))
                S6Position(i) = Convert.ToString(myTermTable.Rows(i)(34))
                S6Remark(i) = Convert.ToString(myTermTable.Rows(i)(35))


                S7Total(i) = Convert.ToDouble(myTermTable.Rows(i)(36))
                S7Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(37))
                S7Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(38))
                S7Grade(i) = Convert.ToString(myTermTable.Rows(i)(39))
                S7Position(i) = Convert.ToString(myTermTable.Rows(i)(40))
                S7Remark(i) = Convert.ToString(myTermTable.Rows(i)(41))

                S8Total(i) = Convert.ToDouble(myTermTable.Rows(i)(42))
                S8Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(43))
                S8Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(44))
                S8Grade(i) = Convert.ToString(myTermTable.Rows(i)(45))
                S8Position(i) = Convert.ToString(myTermTable.Rows(i)(46))
                S8Remark(i) = Convert.ToString(myTermTable.Rows(i)(47))

                S9Total(i) = Convert.ToDouble(myTermTable.Rows(i)(48))
                S9Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(49))
                S9Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(50))
                S9Grade(i) = Convert.ToString(myTermTable.Rows(i)(51))
                S9Position(i) = Convert.ToString(myTermTable.Rows(i)(52))
                S9Remark(i) = Convert.ToString(myTermTable.Rows(i)(53))

                S10Total(i) = Convert.ToDouble(myTermTable.Rows(i)(54))
                S10Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(55))
                S10Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(56))
                S10Grade(i) = Convert.ToString(myTermTable.Rows(i)(57))
                S10Position(i) = Convert.ToString(myTermTable.Rows(i)(58))
                S10Remark(i) = Convert.ToString(myTermTable.Rows(i)(59))

                S11Total(i) = Convert.ToDouble(myTermTable.Rows(i)(60))
                S11Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(61))
                S11Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(62))
                S11Grade(i) = Convert.ToString(myTermTable.Rows(i)(63))
                S11Position(i) = Convert.ToString(myTermTable.Rows(i)(64))
                S11Remark(i) = Convert.ToString(myTermTable.Rows(i)(65))

                S12Total(i) = Convert.ToDouble(myTermTable.Rows(i)(66))
                S12Part1(i) = Convert.ToDouble(myTermTable.Rows(i)(67))
                S12Part2(i) = Convert.ToDouble(myTermTable.Rows(i)(68))
                S12Grade(i) = Convert.ToString(myTermTable.Rows(i)(69))
                S12Position(i) = Convert.ToString(myTermTable.Rows(i)(70))
                S12Remark(i) = Convert.ToString(myTermTable.Rows(i)(71))


                ' The summary columns start at 72, directly after the twelve six-column subject
                ' blocks.
                fSumMarkTotal(i) = Convert.ToDouble(myTermTable.Rows(i)(72))
                fExpectedSumMarkTotal(i) = Convert.ToDouble(myTermTable.Rows(i)(73))
                fPosition(i) = Convert.ToString(myTermTable.Rows(i)(74))
                ' Convert.ToInt16 accepts only -32768 to 32767. A larger aggregate or attendance
                ' value throws OverflowException; otherwise the value is widened into the Integer
                ' array.
                fAggregate(i) = Convert.ToInt16(myTermTable.Rows(i)(75))
                fStudentName(i) = Convert.ToString(myTermTable.Rows(i)(76))
                fStudentNo(i) = Convert.ToString(myTermTable.Rows(i)(77))
                fNextClass(i) = Convert.ToString(myTermTable.Rows(i)(78))
                fTermCode(i) = Convert.ToString(myTermTable.Rows(i)(79))
                fAttendance(i) = Convert.ToInt16(myTermTable.Rows(i)(80))
                fExpectedAttendance(i) = Convert.ToInt16(myTermTable.Rows(i)(81))
                fConduct(i) = Convert.ToString(myTermTable.Rows(i)(82))
                fAttitude(i) = Convert.ToString(myTermTable.Rows(i)(83))
                fInterest(i) = Convert.ToString(myTermTable.Rows(i)(84))
                fClassTeacherRemarks(i) = Convert.ToString(myTermTable.Rows(i)(85))
                fHeadTeacherRemarks(i) = Convert.ToString(myTermTable.Rows(i)(86))
                fPromoted(i) = Convert.ToString(myTermTable.Rows(i)(87))
                ' A row whose fNextTermStartDate is NULL cannot be converted and aborts the whole
                ' report.
                fNextTermStartDate(i) = Convert.ToDateTime(myTermTable.Rows(i)(88))

                ' The twelve subject totals are expressed as a percentage of the expected total.
                ' For example, totals of 840 with an expected total of 1200 give 840 / 12 = 70. An
                ' expected total of 0 makes the floating-point division yield Infinity or NaN
                ' instead of throwing. The result is stored as text in fAverage.
                fAverage(i) = ((S12Total(i) + S11Total(i) + S10Total(i) + S9Total(i) + S8Total(i) + S7Total(i) + S6Total(i) + S5Total(i) + S4Total(i) + S3Total(i) + S2Total(i) + S1Total(i)) / (fExpectedSumMarkTotal(i) / 100))
                ' GetGrade and GetRemark both receive the average as the text stored just above.
                fGrade(i) = GetGrade(fAverage(i))
                fRemark(i) = GetRemark(fAverage(i))
            Next


            'save to rptTermResults
            For i As Integer = 0 To rc - 1
                ' Inserts one report row per student and appends the derived fAverage, fGrade and
                ' fRemark to the columns that were read. Every value, numbers and the date
                ' included, is written as a quoted literal in the text form VB gives it, so the
                ' column order in the list must stay aligned with the VALUES order.
                Me.myDataAdapter.InsertCommand.CommandText = "INSERT INTO rptTermResults(fS1_Total,fS1_Part1,fS1_Part2,fS1_Grade,fS1_Position, " & _
                                                             "fS1_Remark, fS2_Total,fS2_Part1,fS2_Part2,fS2_Grade,fS2_Position, fS2_Remark, " & _
                                                             "fS3_Total,fS3_Part1,fS3_Part2,fS3_Grade,fS3_Position, " & _
                                                             "fS3_Remark,fS4_Total,fS4_Part1,fS4_Part2,fS4_Grade,fS4_Position, " & _
                                                             "fS4_Remark  ,fS5_Total,fS5_Part1,fS5_Part2,fS5_Grade,fS5_Position, " & _
                                                             "fS5_Remark , fS6_Total,fS6_Part1,fS6_Part2,fS6_Grade,fS6_Position, " & _
                                                             "fS6_Remark,fS7_Total,fS7_Part1,fS7_Part2,fS7_Grade,fS7_Position, " & _
                                                             "fS7_Remark , fS8_Total,fS8_Part1,fS8_Part2,fS8_Grade,fS8_Position, " & _
                                                             "fS8_Remark, fS9_Total,fS9_Part1,fS9_Part2,fS9_Grade,fS9_Position, " & _
                                                             "fS9_Remark,fS10_Total,fS10_Part1,fS10_Part2,fS10_Grade,fS10_Position, " & _
                                                             "fS10_Remark  ,fS11_Total,fS11_Part1,fS11_Part2,fS11_Grade,fS11_Position, " & _
                                                             "fS11_Remark , fS12_Total,fS12_Part1,fS12_Part2,fS12_Grade,fS12_Position, " & _
                                                             "fS12_Remark,fSumMarkTotal,fExpectedSumMarkTotal,fPosition,fAggregate,fStudentName," & _
                                                             "fStudentNo ,fNextClass ,fTermCode , fAttendance, fExpectedAttendance, " & _
                                                             "fConduct,fAttitude ,fInterest ,fClassTeacherRemarks ,fHeadTeacherRemarks ,fPromoted ," & _
                                                             "fNextTermStartDate,fAverage,fGrade,fRemark)VALUES('" & S1Total(i) & "' , '" & (S1Part1(i)) & "', '" & S1Part2(i) & "', '" & sqlText(S1Grade(i)) & "', '" & sqlText(S1Position(i)) & "', '" & sqlText(S1Remark(i)) & "', '" & S2Total(i) & _
                                                             "', '" & S2Part1(i) & "', '" & S2Part2(i) & "', '" & sqlText(S2Grade(i)) & "', '" & sqlText(S2Position(i)) & "', '" & sqlText(S2Remark(i)) & _
                                                             "', '" & S3Total(i) & "', '" & S3Part1(i) & "', '" & S3Part2(i) & "', '" & sqlText(S3Grade(i)) & "', '" & sqlText(S3Position(i)) & "', '" & sqlText(S3Remark(i)) & _
                                                             "', '" & S4Total(i) & "', '" & S4Part1(i) & "', '" & S4Part2(i) & "', '" & sqlText(S4Grade(i)) & "', '" & sqlText(S4Position(i)) & "', '" & sqlText(S4Remark(i)) & _
                                                             "', '" & S5Total(i) & "', '" & S5Part1(i) & "', '" & S5Part2(i) & "', '" & sqlText(S5Grade(i)) & "', '" & sqlText(S5Position(i)) & "', '" & sqlText(S5Remark(i)) & _
                                                             "', '" & S6Total(i) & "', '" & S6Part1(i) & "', '" & S6Part2(i) & "', '" & sqlText(S6Grade(i)) & "', '" & sqlText(S6Position(i)) & "', '" & sqlText(S6Remark(i)) & _
                                                             "', '" & S7Total(i) & "', '" & S7Part1(i) & "', '" & S7Part2(i) & "', '" & sqlText(S7Grade(i)) & "', '" & sqlText(S7Position(i)) & "', '" & sqlText(S7Remark(i)) & _
                                                             "', '" & S8Total(i) & "', '" & S8Part1(i) & "', '" & S8Part2(i) & "', '" & sqlText(S8Grade(i)) & "', '" & sqlText(S8Position(i)) & "', '" & sqlText(S8Remark(i)) & _
                                                             "', '" & S9Total(i) & "', '" & S9Part1(i) & "', '" & S9Part2(i) & "', '" & sqlText(S9Grade(i)) & "', '" & sqlText(S9Position(i)) & "', '" & sqlText(S9Remark(i)) & _
                                                             "', '" & S10Total(i) & "', '" & S10Part1(i) & "', '" & S10Part2(i) & "', '" & sqlText(S10Grade(i)) & "', '" & sqlText(S10Position(i)) & "', '" & sqlText(S10Remark(i)) & _
                                                             "', '" & S11Total(i) & "', '" & S11Part1(i) & "', '" & S11Part2(i) & "', '" & sqlText(S11Grade(i)) & "', '" & sqlText(S11Position(i)) & "', '" & sqlText(S11Remark(i)) & _
                                                             "', '" & S12Total(i) & "', '" & S12Part1(i) & "', '" & S12Part2(i) & "', '" & sqlText(S12Grade(i)) & "', '" & sqlText(S12Position(i)) & "', '" & sqlText(S12Remark(i)) & _
                                                             "', '" & fSumMarkTotal(i) & "', '" & fExpectedSumMarkTotal(i) & "', '" & sqlText(fPosition(i)) & "', '" & fAggregate(i) & "', '" & sqlText(fStudentName(i)) & "', '" & sqlText(fStudentNo(i)) & _
                                                             "', '" & sqlText(fNextClass(i)) & "', '" & sqlText(fTermCode(i)) & "', '" & fAttendance(i) & "', '" & fExpectedAttendance(i) & "', " & _
                                                             "'" & sqlText(fConduct(i)) & "', '" & sqlText(fAttitude(i)) & "', '" & sqlText(fInterest(i)) & "', '" & sqlText(fClassTeacherRemarks(i)) & "', '" & sqlText(fHeadTeacherRemarks(i)) & "', '" & sqlText(fPromoted(i)) & "', '" & fNextTermStartDate(i) & _
                                                             "', '" & fAverage(i) & "', '" & sqlText(fGrade(i)) & "', '" & sqlText(fRemark(i)) & "')"

                ' Each insert opens and closes myConnection around its single statement.
                Me.myConnection.Open()
                Me.myDataAdapter.InsertCommand.ExecuteNonQuery()
                Me.myConnection.Close()
            Next

            ' Everything needed from the result set has already been copied into the arrays.
            myTermData.Dispose()

            ' Photos are read through a separate connection built from the appServer connection
            ' string.
            Dim conn As New OleDb.OleDbConnection
            conn.ConnectionString = appServer
            conn.Open()

            ' Photos are kept by the same index as the other arrays. A slot stays Nothing when the
            ' student has no photo.
            Dim img() As Image
            ReDim img(rc - 1)
            ' The inner Finally disposes the photo connection even when a lookup fails; the
            ' exception then still reaches the outer Catch.
            Try
            For i As Integer = 0 To rc - 1

                Dim mArray As Byte()
                Dim mstream As New IO.MemoryStream
                ' The ? marker is an OleDb positional parameter, filled by the single parameter
                ' added on the next line.
                Dim sqlDA As New OleDb.OleDbDataAdapter("SELECT fpicturepath FROM tbstudent  WHERE fstudentno=?", conn)
                sqlDA.SelectCommand.Parameters.Add("fstudentno", OleDb.OleDbType.VarWChar).Value = fStudentNo(i)
                Dim mdt As New DataTable
                ' Fill opens a closed connection for the query and closes it again. This lets the
                ' loop keep working after conn is closed at the end of each pass.
                sqlDA.Fill(mdt)

                If mdt.Rows.Count > 0 Then
                    ' A missing student row or a NULL picture leaves img(i) as Nothing, which the
                    ' update loop turns into a NULL photo.
                    If Not IsDBNull(mdt.Rows(0)("fpicturepath")) Then
                        mArray = mdt.Rows(0)("fpicturepath")
                        Dim m As Byte

                        ' Copies the stored bytes one at a time into the memory stream that the
                        ' image is decoded from.
                        For Each m In mArray
                            mstream.WriteByte(m)
                        Next m

                        ' The decoded Image stays in img(i) until the update loop below saves and
                        ' disposes it.
                        img(i) = System.Drawing.Image.FromStream(mstream)
                    End If

                End If
                ' Closes the connection after each student; the next Fill reopens it as needed.
                conn.Close()

            Next i
            Finally
                ' Dispose releases the connection after the last student or on an error.
                conn.Dispose()
            End Try

            ' Writes each photo onto the report rows that carry the same student number.
            For i As Integer = 0 To rc - 1
                Dim JobCardImag() As Byte
                Dim parmPhoto As String
                Dim StudentPhoto As New MemoryStream
                If Not IsNothing(img(i)) Then
                    ' Saving in the image's RawFormat keeps the format it was decoded from. The
                    ' image is disposed once its bytes are captured.
                    img(i).Save(StudentPhoto, img(i).RawFormat)
                    JobCardImag = StudentPhoto.ToArray()
                    img(i).Dispose()
                    parmPhoto = "?"
                Else : JobCardImag = Nothing
                    ' With no image, the SQL itself sets fPhoto to NULL, so only the
                    ' student-number parameter is needed.
                    parmPhoto = "NULL"
                End If


                ' Each update uses a new connection built from the _tempDB setting, opened and
                ' closed around its one statement.
                Dim conn1 As New OleDb.OleDbConnection
                conn1.ConnectionString = My.Settings._tempDB

                Dim cmm1 As New OleDb.OleDbCommand
                cmm1.Connection = conn1

                ' Every report row with this student number gets the same photo, so duplicate
                ' student numbers in the results share one picture.
                cmm1.CommandText = "update rptTermResults set fPhoto = " & parmPhoto & " where fstudentno=?"
                ' OleDb binds parameters by position, not by name, so the photo parameter must be
                ' added before the student number to match the order of the ? markers in the text.
                If parmPhoto = "?" Then
                    cmm1.Parameters.Add(parmPhoto, OleDb.OleDbType.Binary).Value = JobCardImag
                End If
                ' This is always the last parameter, matching the ? in the WHERE clause.
                cmm1.Parameters.Add("fstudentno", OleDb.OleDbType.VarWChar).Value = fStudentNo(i)
                conn1.Open()
                ' The Finally closes the connection whether or not the update succeeds.
                Try
                    cmm1.ExecuteNonQuery()
                Finally
                    conn1.Close()
                End Try
            Next

        Catch ex As Exception
            ' Closes the shared connection in case the failure happened between an Open and its
            ' Close above, so the next run can open it again.
            Me.myConnection.Close()
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Get Terminal Report")
        End Try

    End Sub
#End Region

End Class
