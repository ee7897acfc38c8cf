' Two routines that fill report staging tables, both keyed by the term code typed into
' txtre_termcode. GetMarksLabels follows tbTerm to tbClass to tbMarksExchange to find the score
' labels for the class's academic year. It also builds text listings of the grade and aggregate
' schemes, then inserts one rptMarksLabels row that includes the roll count passed in.
' GetTermDetails follows the same tbTerm to tbClass path and inserts one rptTermDetails row. Both
' share v11DataAdapter and v11Connection, clear the positional parameters between queries, and
' report failures in a message box instead of raising them.
Imports System.Data.OleDb

Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "



#End Region

    ''' <summary>
    ''' Resolves the term's class, then that class's academic year, then the labels for that year,
    ''' and writes everything as a single report row.
    ''' </summary>
    Private Sub GetMarksLabels(ByVal nRoll As Integer)

        Try
            Dim sClassCode As String = ""
            Dim sAcYear As String = ""

            ' These defaults are kept when tbMarksExchange has no row for the academic year.
            Dim sClass_Score_Label As String = "Class Score (50%)"
            Dim sExam_Score_Label As String = "Exams Score (50%)"

            'tbMarxExchange Labels...........................................

            Dim results_tbTerm As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM tbTerm " & _
                                                                      "WHERE fTermCode=?"
            ' The select command is shared with other queries, so stale parameters are removed
            ' first. OleDb binds "?" markers by position, so the order of AddWithValue calls is
            ' what matters, not the name.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", txtre_termcode.Text)
            v11DataAdapter.Fill(results_tbTerm)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim table_tbTerm As DataTable = results_tbTerm.Tables(0)
            Dim nRows_tbTerm As Integer = table_tbTerm.Rows.Count
            Dim i As Integer

            ' If no term matches, Rows(0) throws. The outer Catch then reports it, and no row is
            ' inserted.
            sClassCode = Convert.ToString(table_tbTerm.Rows(0).Item(0))
            results_tbTerm.Dispose()

            Dim results_tbClass As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fAcademicYear FROM tbClass " & _
                                                                      "WHERE fClassCode=?"
            ' No Clear is needed here because the parameters were cleared right after the previous
            ' Fill.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", sClassCode)
            v11DataAdapter.Fill(results_tbClass)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim table_tbClass As DataTable = results_tbClass.Tables(0)
            Dim nRows_tbClass As Integer = table_tbClass.Rows.Count


            sAcYear = Convert.ToString(table_tbClass.Rows(0).Item(0))
            results_tbClass.Dispose()

            Dim results_tbMarksExcahnge As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassScoreLabel,fExamScoreLabel FROM tbMarksExchange " & _
                                                                      "WHERE fAcademicYear=?"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", sAcYear)
            v11DataAdapter.Fill(results_tbMarksExcahnge)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim table_tbMarksExchange As DataTable = results_tbMarksExcahnge.Tables(0)
            Dim nRows_tbMarksExchange As Integer = table_tbMarksExchange.Rows.Count

            ' When several rows share the academic year, only the first row returned is used.
            If nRows_tbMarksExchange > 0 Then
                sClass_Score_Label = Convert.ToString(table_tbMarksExchange.Rows(0).Item(0))
                sExam_Score_Label = Convert.ToString(table_tbMarksExchange.Rows(0).Item(1))
            End If

            results_tbMarksExcahnge.Dispose()


            'tbGradeScheme and tbAggregate Schemes...........................................
            Dim lGradeDisplay As String = ""
            Dim lAggregateScheme As String = ""

            ' Scheme loading has its own handler. If it fails, a message is shown but the insert
            ' below still runs, using whatever text was built before the failure.
            Try

                'tbGradeScheme--------------------------------------------------------

                Dim results_tbGradeScheme As New DataSet
                ' No WHERE or ORDER BY, so every grade row is read and the listing follows
                ' whatever order the database returns.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo,fName,fNote,fMin,fMax FROM tbGradeScheme"
                v11DataAdapter.Fill(results_tbGradeScheme)
                Dim table_tbGradeScheme As DataTable = results_tbGradeScheme.Tables(0)
                Dim nRows_tbGradeScheme As Integer = table_tbGradeScheme.Rows.Count

                ' The bound is rows minus one, so zero rows gives empty arrays. The loop then
                ' never runs, and lGradeDisplay stays empty.
                Dim nGradeNo(nRows_tbGradeScheme - 1) As Char
                Dim sGrade(nRows_tbGradeScheme - 1) As String
                Dim sNote(nRows_tbGradeScheme - 1) As String
                Dim dMin(nRows_tbGradeScheme - 1) As Double
                Dim dMax(nRows_tbGradeScheme - 1) As Double

                For i = 0 To nRows_tbGradeScheme - 1
                    nGradeNo(i) = Convert.ToChar(table_tbGradeScheme.Rows(i).Item(0))
                    sGrade(i) = Convert.ToString(table_tbGradeScheme.Rows(i).Item(1))
                    sNote(i) = Convert.ToString(table_tbGradeScheme.Rows(i).Item(2))
                    dMin(i) = Convert.ToDouble(table_tbGradeScheme.Rows(i).Item(3))
                    dMax(i) = Convert.ToDouble(table_tbGradeScheme.Rows(i).Item(4))

                    ' Each row adds one line. For example, fNo "1", fName "A1", fNote "Excellent",
                    ' 80, 100 gives "1   A1   Excellent   80 --- 100" followed by a newline. CStr
                    ' formats the numbers with the current culture.
                    lGradeDisplay = lGradeDisplay & nGradeNo(i) & "   " & _
                                                    sGrade(i) & "   " & _
                                                    sNote(i) & "   " & _
                                                   CStr(dMin(i)) & " --- " & _
                                                   CStr(dMax(i)) & ControlChars.NewLine

                Next i

                results_tbGradeScheme.Dispose()

                'tbAggregateScheme------------------------------------------------------
                Dim results_tbAggregateScheme As New DataSet
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo,fName,fNote,fMin,fMax FROM tbAggregateScheme"
                v11DataAdapter.Fill(results_tbAggregateScheme)
                Dim table_tbAggregateScheme As DataTable = results_tbAggregateScheme.Tables(0)
                Dim nRows_tbAggregateScheme As Integer = table_tbAggregateScheme.Rows.Count

                ' Unlike the grade listing, the aggregate number is kept as a string, so any fNo
                ' value is accepted.
                Dim sAggrNo(nRows_tbAggregateScheme - 1) As String
                Dim sAggrCode(nRows_tbAggregateScheme - 1) As String
                Dim sAggrNote(nRows_tbAggregateScheme - 1) As String
                Dim dAggrMin(nRows_tbAggregateScheme - 1) As Double
                Dim dAggrMax(nRows_tbAggregateScheme - 1) As Double


                For i = 0 To nRows_tbAggregateScheme - 1

                    sAggrNo(i) = Convert.ToString(table_tbAggregateScheme.Rows(i).Item(0))
                    sAggrCode(i) = Convert.ToString(table_tbAggregateScheme.Rows(i).Item(1))
                    sAggrNote(i) = Convert.ToString(table_tbAggregateScheme.Rows(i).Item(2))
                    dAggrMin(i) = Convert.ToDouble(table_tbAggregateScheme.Rows(i).Item(3))
                    dAggrMax(i) = Convert.ToDouble(table_tbAggregateScheme.Rows(i).Item(4))

                    lAggregateScheme = lAggregateScheme & sAggrNo(i) & "   " & _
                                                            sAggrCode(i) & "   " & _
                                                            sAggrNote(i) & "   " & _
                                                                CStr(dAggrMin(i)) & " --- " & _
                                                                CStr(dAggrMax(i)) & ControlChars.NewLine

                Next i

                results_tbAggregateScheme.Dispose()

            Catch ex As Exception

                MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Get Scheme")

            End Try


            ' One row is inserted per call. Nothing is deleted beforehand, so repeated calls add
            ' repeated rows.
            v11DataAdapter.InsertCommand.CommandText = "INSERT INTO rptMarksLabels(fClassScoreLabel,fExamScoreLabel,fNoOnRoll,fGradeScheme,fAggregateScheme) " & _
                                                            " VALUES(?, ?, ?, ?, ?)"
            v11DataAdapter.InsertCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", sClass_Score_Label)
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", sExam_Score_Label)
            ' The roll count is stored as text.
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", CStr(nRoll))
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", lGradeDisplay)
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", lAggregateScheme)

            ' Fill opens and closes a closed connection by itself, but ExecuteNonQuery does not,
            ' so the connection is opened explicitly around the insert.
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11DataAdapter.InsertCommand.Parameters.Clear()

            ' If the insert throws, this Close is skipped, and the Catch below closes the
            ' connection instead.
            v11Connection.Close()

        Catch ex As Exception

            ' Both parameter collections are cleared so the next query on the shared adapter does
            ' not inherit leftover positional values.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.Parameters.Clear()

            ' The state is checked because the failure may have happened before Open, when the
            ' connection was never opened.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If

            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Get Marks Labels")


        End Try


    End Sub


    ''' <summary>
    ''' Copies the term's class name, class master, academic year, term name and start date into one
    ''' rptTermDetails row.
    ''' </summary>
    Private Sub GetTermDetails()

        Try
            Dim sClass As String = ""
            Dim sAcademicYear As String = ""
            Dim sClassMaster As String = ""
            Dim sTerm As String = ""
            Dim dDate As Date = FenririoSchooTime.GetCurrentServerDateTime
            Dim sTeacher As String = ""

            Dim results_tbTerm As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm " & _
                                                                      "WHERE fTermCode=?"
            ' As in GetMarksLabels, the shared select command is cleared before its single
            ' positional parameter is bound.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", txtre_termcode.Text)
            v11DataAdapter.Fill(results_tbTerm)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim table_tbTerm As DataTable = results_tbTerm.Tables(0)
            Dim nRows_tbTerm As Integer = table_tbTerm.Rows.Count


            ' Rows(0) throws when the term code is unknown. Convert.ToDateTime on the next line
            ' also throws if fStartDate is null. Both cases end in the Catch.
            sClass = Convert.ToString(table_tbTerm.Rows(0).Item(0))
            dDate = Convert.ToDateTime(table_tbTerm.Rows(0).Item(1))
            sTerm = Convert.ToString(table_tbTerm.Rows(0).Item(2))
            results_tbTerm.Dispose()


            Dim results_tbClass As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fClassMaster,fAcademicYear FROM tbClass " & _
                                                                      "WHERE fClassCode=?"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", sClass)
            v11DataAdapter.Fill(results_tbClass)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim table_tbClass As DataTable = results_tbClass.Tables(0)
            Dim nRows_tbClass As Integer = table_tbClass.Rows.Count


            ' sClass first held the class code used as the lookup key. Here it is overwritten with
            ' the class name from tbClass.
            sClass = Convert.ToString(table_tbClass.Rows(0).Item(0))
            sTeacher = Convert.ToString(table_tbClass.Rows(0).Item(1))
            sAcademicYear = Convert.ToString(table_tbClass.Rows(0).Item(2))

            results_tbClass.Dispose()


            v11DataAdapter.InsertCommand.CommandText = "INSERT INTO rptTermDetails(fAcademicYear,fClass,fTerm,fStartDate,fTeacher)" & _
                                                          "VALUES(?, ?, ?, ?, ?)"
            v11DataAdapter.InsertCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", sAcademicYear)
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", sClass)
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", sTerm)
            ' The start date is written as text through CStr, so its format follows the machine's
            ' regional date settings.
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", CStr(dDate))
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", sTeacher)

            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11DataAdapter.InsertCommand.Parameters.Clear()

            ' Closing happens only on success. The Catch handles the failure path.
            v11Connection.Close()


        Catch ex As Exception

            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.Parameters.Clear()

            ' The connection is closed only if Open succeeded before the error.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If

            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Get Term Details")

        End Try


    End Sub
End Class
