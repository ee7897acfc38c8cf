' Collects exam details (type, date, duration, marks, paper number, subject) for an answer-sheet
' report and stores them in table rptAnswerSheet. On load it fills the subject and exam-type lists
' from the database, then refills the controls from ans_ variables that are not declared in this
' class. OK rewrites the report table and then saves the control values back into those variables
' for the next visit. Cancel clears class, term and academic year instead. The subject ID and name
' boxes keep each other in step through database lookups.
Imports System.Data.OleDb

Public Class frmResultsMorePar

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Only class, term and academic year are blanked; the other ans_ values survive a cancel.
        ans_AY = ""
        ans_Class = ""
        ans_Term = ""

        Me.Close()

    End Sub

    Private Sub PutToMemmory()

        ' Val reads leading digits only, so "50 marks" gives 50 and "abc" gives 0.
        ans_type = cmbExamType.Text
        ans_date.Value = dateExam.Value
        ans_duration = Trim(cmbDuration.Text)
        ans_totalmarks = Val(cmbContributiveMarks.Text)
        ans_paperno = Trim(cmbPaperNumber.Text)
        ans_subjid = cmbSubjID.Text


    End Sub

    Private Sub RestoreParemeters()

        cmbExamType.Text = ans_type
        dateExam.Value = ans_date.Value
        cmbDuration.Text = ans_duration
        cmbContributiveMarks.Text = ans_totalmarks
        cmbPaperNumber.Text = ans_paperno
        cmbSubjID.Text = ans_subjid

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        ' Runs even if the insert fails, because SetParameters catches its own errors and then the
        ' values are still saved.
        SetParameters()
        PutToMemmory()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Empties the table and then inserts one row. If the insert fails after the delete, the table
    ''' stays empty and the error only appears in a message box.
    ''' </summary>
    Private Sub SetParameters()

        Try

            'first delete all in rptAnswerSheet

            v11DataAdapter.DeleteCommand.CommandText = "DELETE * FROM rptAnswerSheet"

            v11Connection.Open()
            v11DataAdapter.DeleteCommand.ExecuteNonQuery()
            v11Connection.Close()

            Dim sqls As String = "INSERT INTO rptAnswerSheet" & _
            "(fExaminationType, fDate ,fPaperNumber,fPaperCode,fPaperName , fDuration,fClass ,fTerm ,fAY, fTotalMarks) " & _
            " VALUES( @fExaminationType , @fDate , @fPaperNumber , @fPaperCode , @fPaperName , @fDuration , @fClass , @fTerm , @fAY , @fTotalMarks )"
            ' The parameters below are added in the same order as the placeholders, which OleDb
            ' matches by position rather than by name.
            v11Command = New OleDb.OleDbCommand(sqls, v11Connection)

            v11Command.Parameters.AddWithValue("@fExaminationType", cmbExamType.Text)
            ' The date is stored as the control's displayed text, not as its DateTime value.
            v11Command.Parameters.AddWithValue("@fDate", dateExam.Text)
            v11Command.Parameters.AddWithValue("@fPaperNumber", cmbPaperNumber.Text)
            v11Command.Parameters.AddWithValue("@fPaperCode", cmbSubjID.Text)
            v11Command.Parameters.AddWithValue("@fPaperName", cmbSubjName.Text)
            v11Command.Parameters.AddWithValue("@fDuration", cmbDuration.Text)
            ' Class, term and academic year come from the ans_ variables, not from this form.
            v11Command.Parameters.AddWithValue("@fClass", ans_Class)
            v11Command.Parameters.AddWithValue("@fTerm", ans_Term)
            v11Command.Parameters.AddWithValue("@fAY", ans_AY)
            v11Command.Parameters.AddWithValue("@fTotalMarks", cmbContributiveMarks.Text)

            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Set Parameters")
        Finally
            ' Closing a connection that is already closed raises no error, so this is harmless
            ' after a successful run.
            v11Connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Maps 1 to 12 to a three-letter month; anything else, such as 0 or 13, gives "Jan".
    ''' </summary>
    Function GetMonth(ByVal x As Integer) As String

        Select Case x
            Case 1
                Return "Jan"
            Case 2
                Return "Feb"
            Case 3
                Return "Mar"
            Case 4
                Return "Apr"
            Case 5
                Return "May"
            Case 6
                Return "Jun"
            Case 7
                Return "Jul"
            Case 8
                Return "Aug"
            Case 9
                Return "Sep"
            Case 10
                Return "Oct"
            Case 11
                Return "Nov"
            Case 12
                Return "Dec"
            Case Else
                Return "Jan"
        End Select

    End Function

    ''' <summary>
    ''' Row i of the subject query fills both boxes at the same index, so IDs and names line up.
    ''' Items are appended without clearing first.
    ''' </summary>
    Private Sub LoadExamsSubjects()

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fNo,fName FROM tbSubject"
        v11DataAdapter.Fill(v11DataSet)

        Dim x As DataTable
        Dim y As DataSet
        x = v11DataSet.Tables(0)

        Dim iC As Integer = x.Rows.Count

        For i As Integer = 0 To iC - 1
            cmbSubjID.Items.Add(Convert.ToString(x.Rows(i)(0)))
            cmbSubjName.Items.Add(Convert.ToString(x.Rows(i)(1)))
        Next

        ' A trailing blank entry lets the user pick "no subject".
        cmbSubjID.Items.Add("")
        cmbSubjName.Items.Add("")


        ' A separate DataSet holds the exam types, so v11DataSet still holds the subject rows.
        y = New DataSet
        v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbExamType"
        v11DataAdapter.Fill(y)

        x = y.Tables(0)

        iC = x.Rows.Count

        For i As Integer = 0 To iC - 1
            cmbExamType.Items.Add(Convert.ToString(x.Rows(i)(0)))
        Next
        cmbExamType.Items.Add("")

    End Sub

    Private Sub frmMorePar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must be set before LoadExamsSubjects runs its queries.
        v11Connection.ConnectionString = My.Settings._dbcon

        ResizeForm()
        LoadExamsSubjects()
        ' Restores only after the lists are filled, so restored text can match an existing item.
        RestoreParemeters()
        cmbExamType.Focus()

    End Sub

    Private Sub ResizeForm()

        ' Centers the panel; for example, (800 - 600) / 2 = 100. A half result is rounded to even
        ' when converted to Int32, so 100.5 becomes 100.
        Dim x As Int32 = (Me.Width - sPanel.Width) / 2
        Dim y As Int32 = (Me.Height - sPanel.Height) / 2

        sPanel.Location = New Point(x, y)

    End Sub

    Private Sub cmdLookupS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS.Click

        ' The me_LOV dialog reads these lov_ variables and returns its pick in lov_ID and
        ' lov_Name.
        lov_type = "Subject"
        lov_Table = "tbSubject"
        lov_add = True

        Dim x As New me_LOV
        If x.ShowDialog() <> DialogResult.OK Then Exit Sub


        ' Only adds the ID when it is absent, so repeated lookups do not duplicate items.
        If cmbSubjID.Items.Contains(lov_ID) = False Then
            cmbSubjID.Items.Add(lov_ID)
        End If

        cmbSubjID.Text = lov_ID
        cmbSubjName.Text = lov_Name

    End Sub

    ''' <summary>
    ''' Needs exactly one matching row; zero or several matches blank the name. Parameters are
    ''' cleared before and after because the shared adapter serves other queries.
    ''' </summary>
    Private Sub cmbSubjID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSubjID.SelectedIndexChanged

        Try

            v11DataSet.Reset()

            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbSubject WHERE fNo= @fNo"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fNo", cmbSubjID.Text)
            v11DataAdapter.Fill(v11DataSet)

            Dim rw As DataTable = v11DataSet.Tables(0)

            If rw.Rows.Count = 1 Then
                cmbSubjName.Text = Convert.ToString(rw.Rows(0)(0))
            Else
                cmbSubjName.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Subject Name")
        Finally
            v11DataAdapter.SelectCommand.Parameters.Clear()
        End Try

    End Sub

    Private Sub cmbSubjName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSubjName.SelectedIndexChanged

        Try

            v11DataSet.Reset()

            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo  FROM tbSubject WHERE fName= @fName"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fName", cmbSubjName.Text)
            v11DataAdapter.Fill(v11DataSet)

            Dim rw As DataTable = v11DataSet.Tables(0)

            If rw.Rows.Count = 1 Then
                ' Setting the ID here can in turn fire the ID box's handler, which looks the name
                ' up again.
                cmbSubjID.Text = Convert.ToString(rw.Rows(0)(0))
            Else
                cmbSubjID.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Subject Name")
        Finally
            v11DataAdapter.SelectCommand.Parameters.Clear()
        End Try

    End Sub

    Private Sub cmdExamTypeLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExamTypeLookup.Click

        lov_type = "Examination Type"
        lov_Table = "tbExamType"
        lov_add = True

        Dim x As New me_LOV
        If x.ShowDialog() <> DialogResult.OK Then Exit Sub


        ' Only the name is used for exam types; lov_ID is ignored.
        If cmbExamType.Items.Contains(lov_Name) = False Then
            cmbExamType.Items.Add(lov_Name)
        End If

        cmbExamType.Text = lov_Name

    End Sub

End Class
