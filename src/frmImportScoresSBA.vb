' Imports, previews, exports and saves SBA scores for one term and subject, using tbSBAScore as
' the store and the grid dgviewer as the working copy. On load the form fills its term, class,
' alias and subject lists. Choosing a term looks up that term's class details and counts its
' result rows. Generate Preview binds the term's score rows to the grid. Export copies the grid's
' seven columns into a new Excel workbook, and Import replaces the grid with a sheet read from a
' chosen workbook. Save first turns each grid row into weighted scores held in the form's arrays,
' then writes them back one row at a time, so the grid must keep the preview's column order and
' hold at least xstud rows.
Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime.InteropServices
Public Class frmImportScoresSBA
    ''' <summary>
    ''' Holds one caption per exported column and is filled by AllocateFieldsinExcel; the export
    ''' reads only the first dgviewerColumns entries.
    ''' </summary>
    Public ColumnHeader() As String
    ''' <summary>
    ''' Number of grid columns the export copies; cmdExportToExcel sets it to 7 to match the
    ''' preview's seven columns.
    ''' </summary>
    Public dgviewerColumns As Integer
    Public dgviewerRows As Integer

    REM SBA Variables ======================================

    Private sba1() As Double
    ''' <summary>
    ''' sba1 to sba4 hold each row's achieved mark rescaled to its limit. Like the other arrays
    ''' below, they are indexed by grid row, sized to xstud by PopulateDataVariables and read at the
    ''' same index by SaveTermSBAScores.
    ''' </summary>
    Private sba2() As Double
    Private sba3() As Double
    Private sba4() As Double
    ''' <summary>
    ''' Weighted SBA total per row, already rounded to two decimals.
    ''' </summary>
    Private sbatotal() As Double
    ''' <summary>
    ''' Exam score per row, scaled to sba_es_limit and rounded to two decimals.
    ''' </summary>
    Private sba_es() As Double
    ''' <summary>
    ''' Student numbers from grid column 0, used as the key of each row's UPDATE.
    ''' </summary>
    Private s() As String

    ''' <summary>
    ''' Centres sPanel in the form. For a form 1000 wide and a panel 600 wide, x = 400 and P1 = 200.
    ''' The Double from "/" is rounded on assignment to Integer, so an odd gap of 201 gives 100.5,
    ''' which rounds to 100.
    ''' </summary>
    Private Sub ResizeForm()
        Dim x, y, P1, P2 As Integer
        x = Me.Width - sPanel.Width
        P1 = x / 2
        y = Me.Height - sPanel.Height
        P2 = y / 2
        sPanel.Location = New Point(P1, P2)
    End Sub
    Private Sub GET_CLASSNAME()
        'This subroutine reads all class names in the database and adds them into the class list
        Dim dt As DataTable
        Try
            ' Reset drops the previous result's tables as well as its rows, so Tables(0) after
            ' Fill is this query's result. The other loaders sharing v11DataSet rely on the same
            ' step.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassName"
            v11DataAdapter.Fill(v11DataSet)
            dt = v11DataSet.Tables(0)
            Dim countR, i As Integer
            countR = dt.Rows.Count
            cmbClass.Items.Clear()

            For i = 0 To countR - 1
                cmbClass.Items.Add(Convert.ToString(dt.Rows(i).Item(0)))
            Next

            ' The blank entry is added last so that a class can be cleared.
            cmbClass.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LOAD_TERMCODE()
        'This subroutine reads all term codes in the database and adds them into the term code list
        Dim dt As DataTable
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm"
            v11DataAdapter.Fill(v11DataSet)
            dt = v11DataSet.Tables(0)
            Dim countR, i As Integer
            countR = dt.Rows.Count
            cmbTermCode.Items.Clear()

            For i = 0 To countR - 1
                cmbTermCode.Items.Add(Convert.ToString(dt.Rows(i).Item(0)))
            Next

            ' The placeholder is an ordinary list item. Choosing it runs the term lookup with that
            ' text, which matches no term and so blanks the class fields.
            cmbTermCode.Items.Add("< Select >")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GET_CLASSALIAS()
        'This subroutine reads all class aliases in the database and adds them into the alias list
        Dim dt As DataTable
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassAlias"
            v11DataAdapter.Fill(v11DataSet)
            dt = v11DataSet.Tables(0)
            Dim countR, i As Integer
            countR = dt.Rows.Count
            cmbAlias.Items.Clear()

            For i = 0 To countR - 1
                cmbAlias.Items.Add(Convert.ToString(dt.Rows(i).Item(0)))
            Next

            cmbAlias.Items.Add("")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmEnterStudentScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResizeForm()
        Me.Dock = DockStyle.Fill
        ' Both connection strings must be set before the loaders below run their queries.
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        LOAD_TERMCODE()
        GET_CLASSNAME()
        GET_CLASSALIAS()
        LOAD_SUBJECTS()

        ' When a term code is preset, the term and subject are fixed to sba_xtermcode and
        ' sba_xsubjcode, and their lists and lookup buttons are disabled so the user cannot change
        ' the pair.
        If sba_xtermcode <> "" Then
            cmbTermCode.Text = sba_xtermcode
            cmbS_1.Text = sba_xsubjcode

            cmbTermCode.Enabled = False
            cmbS_1.Enabled = False
            cmdLookupTerm.Enabled = False
            cmdLookupS_1.Enabled = False

        Else
            cmbTermCode.Enabled = True
            cmbS_1.Enabled = True
            cmdLookupTerm.Enabled = True
            cmdLookupS_1.Enabled = True

        End If
    End Sub

    Private Sub LOAD_SUBJECTS()
        'This subroutine reads all subject numbers in the database and adds them into the subject list
        Dim dt As DataTable
        Try
            v11DataSet.Reset()
            ' Unlike the other lists, no blank or placeholder entry is appended here.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbSubject"
            v11DataAdapter.Fill(v11DataSet)
            dt = v11DataSet.Tables(0)
            Dim countR, i As Integer
            countR = dt.Rows.Count
            cmbS_1.Items.Clear()
            For i = 0 To countR - 1
                cmbS_1.Items.Add(Convert.ToString(dt.Rows(i).Item(0)))
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        ' The lov_ values are set before the dialog opens, and lov_ID is read back only after it
        ' returns OK. A code not yet in the list is added first so that assigning Text can show
        ' it.
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim dlg As New me_LOV
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbTermCode.Items.Contains(lov_ID) Then
        Else
            cmbTermCode.Items.Add(lov_ID)
        End If
        cmbTermCode.Text = lov_ID
    End Sub

    Private Sub cmdLookupS_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS_1.Click
        lov_type = "Subject"
        lov_Table = "tbSubject"
        ' lov_add is True here but False for the term lookup; both the subject code and lov_Name
        ' are taken from the dialog.
        lov_add = True
        Dim dlg As New me_LOV
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbS_1.Items.Contains(lov_ID) Then
        Else
            cmbS_1.Items.Add(lov_ID)
        End If
        cmbS_1.Text = lov_ID
        txtS_1.Text = lov_Name
    End Sub

    Private Sub cmbS_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbS_1.SelectedIndexChanged
        Try
            Dim rscode As DataTable
            ' A separate adapter and a fresh DataSet are used, so this lookup leaves v11DataSet
            ' untouched.
            Dim DS As New DataSet
            myDataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbSubject WHERE fNo= ?"
            ' OleDb fills "?" markers by position, so the parameter name is not matched. The list
            ' is cleared first so that only the current code is bound.
            myDataAdapter.SelectCommand.Parameters.Clear()
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@fNo", cmbS_1.Text)
            myDataAdapter.Fill(DS)
            rscode = DS.Tables(0)
            ' Exactly one matching subject is needed. Zero or several matches blank the name.
            If rscode.Rows.Count = 1 Then
                txtS_1.Text = Convert.ToString(rscode.Rows(0).Item(0))
            Else
                txtS_1.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Subject Name")
        End Try
    End Sub
    ''' <summary>
    ''' Runs a two-step lookup: the term code gives a class code, start date and term, then the
    ''' class code gives the class, academic year and alias. If the term is not found, rclass stays
    ''' empty, the start date falls back to the server time, and the second query runs with an empty
    ''' class code. Errors are not caught here.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        'This subroutine does a look up in database and presents the term and class details
        Dim rclass As String = ""
        Dim rssw As DataTable
        Dim rsclass As DataTable
        Dim countR As Integer

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TC", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet)
        rssw = v11DataSet.Tables(0)
        countR = rssw.Rows.Count
        If countR = 1 Then
            rclass = Convert.ToString(rssw.Rows(0).Item(0))
            dateStartTerm.Value = Convert.ToDateTime(rssw.Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString(rssw.Rows(0).Item(2))
        Else
            dateStartTerm.Value = GetCurrentServerDateTime().Value
            cmbTerm.Text = ""
        End If

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fAcademicYear,fAlias FROM tbClass WHERE fClassCode=?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@CC", rclass)
        v11DataAdapter.Fill(v11DataSet)
        ' Clearing the parameters afterwards leaves the shared SelectCommand with none for the
        ' next caller, since the loaders set only CommandText.
        v11DataAdapter.SelectCommand.Parameters.Clear()
        rsclass = v11DataSet.Tables(0)
        countR = rsclass.Rows.Count
        If countR = 1 Then
            cmbClass.Text = Convert.ToString(rsclass.Rows(0).Item(0))
            cmbAcademicYear.Text = Convert.ToString(rsclass.Rows(0).Item(1))
            cmbAlias.Text = Convert.ToString(rsclass.Rows(0).Item(2))

        Else
            cmbClass.Text = ""
            cmbAcademicYear.Text = ""
            cmbAlias.Text = ""
        End If
    End Sub

    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        ' Class details are filled before the row count is taken.
        GetClassTermCordinator()
        PreviewTermData()
    End Sub

    ''' <summary>
    ''' Only counts rows and updates lblNoStudents. The table is loaded but never bound, so the grid
    ''' keeps whatever it showed before.
    ''' </summary>
    Private Sub PreviewTermData()
        'This subroutine counts the students who have results for the selected term

        If cmbTermCode.Text = "" Then
            MsgBox("Select the class term to continue.", MsgBoxStyle.Exclamation, "Class Term")
            Exit Sub
        End If

        Dim sql As String = ""
        sql = "SELECT * FROM tbTermResults WHERE fTermCode = @TC  order by fStudentName"
        v11Command = New OleDb.OleDbCommand(sql, v11Connection)
        v11Command.Parameters.AddWithValue("@TC", cmbTermCode.Text)
        v11Connection.Open()

        Dim r As OleDbDataReader = v11Command.ExecuteReader
        Dim dt As New DataTable
        Dim countR As Integer
        ' Sets the grid column width to one sixth of the grid width.
        dgviewer.PreferredColumnWidth = dgviewer.Width / 6
        dt.Load(r)
        countR = dt.Rows.Count
        ' This sets dgviewerRows with a count from tbTermResults rather than the previewed
        ' tbSBAScore rows. The export recounts the rows bound to the grid.
        dgviewerRows = countR
        If countR = 1 Then
            lblNoStudents.Text = countR & " Student found"
        ElseIf countR = 0 Then
            lblNoStudents.Text = "No Students found"
        ElseIf countR > 1 Then
            lblNoStudents.Text = countR & " Students found"
        End If

        v11Connection.Close()


    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Clears xtermcode and xsubjcode, not the sba_ preset values read in the Load handler.
        xtermcode = ""
        xsubjcode = ""
        Me.Close()
    End Sub

    Private Sub cmdGenPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenPreview.Click

        ' Same guard as PreviewTermData: without a term no query runs.
        If cmbTermCode.Text = "" Then
            MsgBox("Select the class term to continue.", MsgBoxStyle.Exclamation, "Class Term")
            Exit Sub
        End If

        Dim sql As String = ""

        Try

            ' The shared labels become the column aliases inside brackets. Column positions 0 to 6
            ' are student number, name, the four achieved marks and the raw exam score. Export and
            ' PopulateDataVariables read the grid by these positions. The subject comes from
            ' sba_subjNo, not from cmbS_1.
            sql = "SELECT fStudentNo as [Student No],fStudentName  as [Student Name], fAchieved_1 as [" & sba_1_label & "] ,fAchieved_2 as [" & sba_2_label & "]  , fAchieved_3  as [" & sba_3_label & "] , fAchieved_4  as [" & sba_4_label & "], fRawExamsScore as [" & sba_raw_es_label & "]   FROM tbSBAScore WHERE fSubjNo= @sba_subjNo and  fTermCode = @TC  order by fStudentName"

            v11Command = New OleDb.OleDbCommand(sql, v11Connection)
            v11Command.Parameters.AddWithValue("@sba_subjNo", sba_subjNo)
            v11Command.Parameters.AddWithValue("@TC", cmbTermCode.Text)
            v11Connection.Open()

            Dim r As OleDbDataReader = v11Command.ExecuteReader
            Dim dt As New DataTable
            Dim countR As Integer
            ' Seven columns share the width, so a grid 700 wide gives 100 per column.
            dgviewer.PreferredColumnWidth = dgviewer.Width / 7
            dt.Load(r)
            dgviewer.DataSource = dt
            countR = dt.Rows.Count
            ' Unlike PreviewTermData, the count here matches the rows now bound to the grid.
            dgviewerRows = countR
            If countR = 1 Then
                lblNoStudents.Text = countR & " Student found"
            ElseIf countR = 0 Then
                lblNoStudents.Text = "No Students found"
            ElseIf countR > 1 Then
                lblNoStudents.Text = countR & " Students found"
            End If

            v11Connection.Close()

        Catch q As Exception
            ' The connection is closed on failure so that the next Open on it does not find it
            ' already open.
            If v11Connection.State <> ConnectionState.Closed Then v11Connection.Close()
            ' Any failure of the query lands here, so the actual error is shown together with
            ' the hint about the labels.
            MsgBox(q.Message & vbNewLine & vbNewLine & "SBA Labels may not have been set." & vbNewLine & vbNewLine & "Go to Tools --> Preferences --> Options, select Marks Exchange to set SBA Label parameters.", MsgBoxStyle.Exclamation, "Generation error")
        End Try


    End Sub
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        ' Uses the adapter's UpdateCommand as a plain command. The activity text and user id are
        ' added in the order of the two "?" markers.
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity =? WHERE fUserID = ?"
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@activity", activity)
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@userid", fappuserid)
        v11Connection.Open()
        ' Finally closes the connection even when the update fails, and the error then goes to the
        ' caller. This matters because cmdExportToExcel reaches its own catch this way.
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
        v11DataAdapter.UpdateCommand.Parameters.Clear()
    End Sub
    Private Sub AllocateFieldsinExcel()
        'This subroutine allocates the table header names for use with the exported excel spread
        'sheet

        Dim arrSize As Integer = 0
        ' Nine slots are made, but only 0 to 6 are filled and exported. The first caption reads
        ' "Student ID", whereas the preview's column is "Student No".
        arrSize = 9
        ReDim ColumnHeader(arrSize - 1)
        ColumnHeader(0) = "Student ID"
        ColumnHeader(1) = "Student Name"
        ColumnHeader(2) = sba_1_label
        ColumnHeader(3) = sba_2_label
        ColumnHeader(4) = sba_3_label
        ColumnHeader(5) = sba_4_label
        ColumnHeader(6) = sba_raw_es_label


    End Sub
    Private Sub cmdExportToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportToExcel.Click
        Dim excel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try

            ' The activity is logged before the empty-grid check, so an export attempt with no
            ' data is still recorded.
            LogUserActivityInMonitor("Exports " & cmbTermCode.Text & " data to excel")
            If dgviewer.VisibleColumnCount = 0 Or dgviewer.VisibleRowCount = 0 Then
                MsgBox("There is no data to export into Microsoft Excel!", MsgBoxStyle.Exclamation, "Export")
                Exit Sub
            End If
            ' Headers come from the labels, not from the grid's captions, so an imported sheet is
            ' exported under the current label names.
            AllocateFieldsinExcel()
            'Create DATASET and DATATABLE
            Dim ds As New DataSet()  'create the DataSet object
            ds.Tables.Add()  'add a datatable
            'Add the fieldname headers to the datatable

            dgviewerColumns = 7
            For i As Integer = 0 To dgviewerColumns - 1
                ' Two equal labels would make Columns.Add throw, and that error lands in the catch
                ' below.
                ds.Tables(0).Columns.Add(ColumnHeader(i))
            Next
            'Add the data from the datagrid into the DATASET and DATATABLE
            Dim row As DataRow
            ' dgviewerRows is taken from the table bound to the grid, so dgviewer(i, c) stays
            ' in range.
            dgviewerRows = CType(dgviewer.DataSource, DataTable).Rows.Count
            For i As Integer = 0 To dgviewerRows - 1
                row = ds.Tables(0).NewRow()
                For c As Integer = 0 To dgviewerColumns - 1
                    ' Copies cells by position, so the grid must have at least seven columns.
                    row(c) = dgviewer(i, c)
                Next
                ds.Tables(0).Rows.Add(row)
            Next
            'begin the export
            'create the EXCEL application
            excel = New Microsoft.Office.Interop.Excel.ApplicationClass
            'Create the workbook
            Dim ewb As Microsoft.Office.Interop.Excel.Workbook
            ewb = excel.Workbooks.Add
            'Create spreadsheet
            Dim esheet As Microsoft.Office.Interop.Excel.Worksheet
            esheet = ewb.ActiveSheet
            Dim Col As Integer
            Dim dt As DataTable = ds.Tables(0) 'pass the data table from the dataset
            Col = 0  'set to 0 - 0 will be 1st column in excel
            Dim Row1 As Integer
            'add the column captions in the cells (ROW 1)
            For Each dc As DataColumn In dt.Columns
                Col += 1
                ' Excel cells are 1-based, so Col starts at 0 and is incremented before each use.
                excel.Cells(1, Col) = dc.ColumnName.ToString  'add the caption
            Next
            Row1 = 0
            'add the data in their cells
            For Each dr As DataRow In dt.Rows
                Row1 += 1
                Col = 0
                For Each dc As DataColumn In dt.Columns
                    Col += 1
                    ' Data starts one row below the captions, so the first DataRow goes to Excel
                    ' row 2.
                    excel.Cells(Row1 + 1, Col) = dr(dc.ColumnName.ToString) 'populate cells with data
                Next
            Next
            'Format spreadsheet
            esheet.Columns.AutoFit()  'Fit column widths to look better




            ' The name is built from class, term, academic year, subject name and the time, and
            ' SafeFileName is applied to it. Hour and minute are joined without padding, so 9:05
            ' gives "95".
            Dim sFile As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & SafeFileName(cmbClass.Text & "-Term " & cmbTerm.Text & " - " & cmbAcademicYear.Text & "-" & txtS_1.Text & "-" & Now.Hour & Now.Minute & "_SBA.xls")

            Dim myFileStream As System.IO.FileStream
            Dim Generated As Boolean = False

            ' Opening the path once creates the file if it is absent. A failure, such as the file
            ' being locked, is ignored here.
            Try
                myFileStream = IO.File.OpenWrite(sFile)
                myFileStream.Close()
            Catch ex As Exception
                Generated = False
            End Try
            ' Deleting any existing file means SaveAs writes a new file instead of meeting an
            ' existing one. If the delete fails, the outer catch reports it.
            If IO.File.Exists(sFile) Then
                IO.File.Delete(sFile)
            End If
            'save EXCEL. Ensure that workbook.SaveAs is the first line. Reversing this may cause
            'complications
            ewb.SaveAs(sFile)

            ' Excel is made visible only after the workbook is saved, which the catch below
            ' depends on.
            excel.Workbooks.Open(sFile)
            excel.Visible = True
            lblImportedFile.Text = "Exported and saved to : " & sFile

        Catch ex As Exception
            ' Excel is quit only while still hidden, so a workbook already shown to the user stays
            ' open. DisplayAlerts is turned off so that quitting does not prompt about the unsaved
            ' workbook.
            If excel IsNot Nothing AndAlso Not excel.Visible Then
                excel.DisplayAlerts = False
                excel.Quit()
            End If
            MsgBox(ex.Message & "The office suite on your system might not be supported.", MsgBoxStyle.Exclamation, "Not supported")
        End Try

    End Sub

    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click

        Dim strFileName As String = ""

        'Create new DataAdapter
        Dim fAdapter As OleDbDataAdapter
        Dim fConn As OleDbConnection
        Dim fset As DataSet
        Try
            ' The grid is emptied first, so after a cancel or a failed import it shows nothing.
            dgviewer.DataSource = Nothing
            dgviewer.Refresh()

            Dim dlg As New frmExcelSheet
            dlg.ShowDialog()

            With OpenExcelDialog
                .Filter = "Students Subject's SBA Score | *.xls*"
                .Title = "VallaFen - Find Completed SBA Score Excel File"
            End With
            If OpenExcelDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            ' If the dialog is cancelled, nothing is imported.
            strFileName = OpenExcelDialog.FileName
            'Create Connection to Excel Workbook
            fConn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + strFileName + ";Extended Properties=Excel 12.0;")
            fset = New DataSet
            fConn.Open()
            ' The sheet name comes from xsheet, read after frmExcelSheet closes. The sheet's
            ' column order becomes the grid's, and Save reads the grid by position.
            fAdapter = New OleDbDataAdapter("Select * from [" & xsheet & "$]", fConn)
            fAdapter.Fill(fset)
            dgviewer.DataSource = fset.Tables(0)
            lblImportedFile.Text = "Data was Imported from : " & strFileName
            'Close Connection
            fConn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Import error")
            lblImportedFile.Text = "There was an error trying to import SBA scores from: " & strFileName
        End Try
    End Sub

    Private Sub SaveTermSBAScores()
        'Saves filtered Data

        Try
            ' xstud sets how many grid rows are written. Each row gets its own UPDATE with no
            ' transaction, so a failure midway leaves earlier rows already saved.
            Dim r As Integer = xstud
            v11Connection.Open()
            For q As Integer = 0 To r - 1
                ' The 16 SET values come first and the 3 WHERE keys last, because the parameters
                ' below are bound by position in this order.
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  tbSBAScore SET fsba_1= ?, fsba_2 =?, fsba_3= ?, fsba_4 =?,  " & " fTest_1= ?,  fTest_2 =?,  fTest_3= ?,  fTest_4 =?, " & " fAchieved_1= ?, fAchieved_2 =?, fAchieved_3= ?, fAchieved_4 =?, " & " fRawExamsScore=  ? ,fSetExamTotal=  ? ,fFinalES =  ? , " & " fSBA_Total=? " & "WHERE fStudentNo= ? AND fTermCode=? and fSubjNo=?"
                With v11DataAdapter.UpdateCommand.Parameters
                    .Clear()
                    .AddWithValue("@fsba_1", CStr(sba1(q)))
                    .AddWithValue("@fsba_2", CStr(sba2(q)))
                    .AddWithValue("@fsba_3", CStr(sba3(q)))
                    .AddWithValue("@fsba_4", CStr(sba4(q)))
                    .AddWithValue("@fTest_1", CStr(sba_1_total))
                    .AddWithValue("@fTest_2", CStr(sba_2_total))
                    .AddWithValue("@fTest_3", CStr(sba_3_total))
                    .AddWithValue("@fTest_4", CStr(sba_4_total))
                    ' The achieved marks and raw exam score are read again from the grid as text,
                    ' alongside the computed arrays.
                    .AddWithValue("@fAchieved_1", Convert.ToString(dgviewer(q, 2)))
                    .AddWithValue("@fAchieved_2", Convert.ToString(dgviewer(q, 3)))
                    .AddWithValue("@fAchieved_3", Convert.ToString(dgviewer(q, 4)))
                    .AddWithValue("@fAchieved_4", Convert.ToString(dgviewer(q, 5)))
                    .AddWithValue("@fRawExamsScore", Convert.ToString(dgviewer(q, 6)))
                    .AddWithValue("@fSetExamTotal", CStr(sba_es_total))
                    .AddWithValue("@fFinalES", CStr(sba_es(q)))
                    .AddWithValue("@fSBA_Total", CStr(sbatotal(q)))
                    .AddWithValue("@fStudentNo", Convert.ToString(s(q)))
                    .AddWithValue("@fTermCode", cmbTermCode.Text)
                    .AddWithValue("@fSubjNo", sba_subjNo)
                End With
                ' A student number that is not in tbSBAScore for this term and subject updates no
                ' row, and no error is raised.
                v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            Next
            v11Connection.Close()
            v11DataAdapter.UpdateCommand.Parameters.Clear()
        Catch ex As Exception
            If v11Connection.State <> ConnectionState.Closed Then v11Connection.Close()
            ' The connection is closed first, then the error is rethrown for cmdSave_Click to
            ' show.
            Throw
        End Try
    End Sub


    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            ' Scores are computed for all rows before any write, so a bad cell stops the save
            ' before the database is touched.
            PopulateDataVariables()
            SaveTermSBAScores()
            MsgBox("Term students' SBA scores successfully imported.", MsgBoxStyle.Information, "SBA Scores")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Score Error")
        End Try
    End Sub

    Private Sub PopulateDataVariables()
        ' Errors are passed on to cmdSave_Click, which shows them and does not go on to
        ' SaveTermSBAScores. An empty cell in the grid is one such case.
        Try

            ' Arrays are sized to xstud. When xstud is 0, ReDim to -1 gives empty arrays and the
            ' loop below does not run.
            ReDim sba1(xstud - 1)
            ReDim sba2(xstud - 1)
            ReDim sba3(xstud - 1)
            ReDim sba4(xstud - 1)
            ReDim sbatotal(xstud - 1)
            ReDim sba_es(xstud - 1)
            ReDim s(xstud - 1)


            Dim q As Integer = 0
            For q = 0 To xstud - 1
                s(q) = dgviewer(q, 0)

                ' Each mark is rescaled from its test total to its limit. For example, 18 out of a
                ' total of 20 with a limit of 10 gives 9.
                sba1(q) = ((dgviewer(q, 2) / sba_1_total) * sba_1_limit)
                sba2(q) = ((dgviewer(q, 3) / sba_2_total) * sba_2_limit)
                sba3(q) = ((dgviewer(q, 4) / sba_3_total) * sba_3_limit)
                sba4(q) = ((dgviewer(q, 5) / sba_4_total) * sba_4_limit)
                ' The four scaled marks are divided by sba_total_limit and weighted by
                ' sba_score_rate; the "* 100 ... / 100" steps cancel out. With a sum of 36, a
                ' total limit of 40 and a rate of 30, this gives 27. FormatNumber rounds to two
                ' decimals as text, and that text is converted back to Double.
                sbatotal(q) = FormatNumber((((sba1(q) + sba2(q) + sba3(q) + sba4(q)) / sba_total_limit) * 100 * sba_score_rate / 100), 2)

                ' The raw exam score is scaled from sba_es_total to sba_es_limit. For example, 56
                ' out of 80 with a limit of 70 gives 49.00.
                sba_es(q) = FormatNumber(((dgviewer(q, 6) / sba_es_total) * sba_es_limit), 2)
            Next

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub lblTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTerm.Click
        MsgBox(cmbTerm.Text, MsgBoxStyle.Information, "Term")
    End Sub

    Private Sub picMinimizeForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMinimizeForm.Click
        ' Uses the Windows Shell COM object to toggle the whole desktop, which affects all windows
        ' rather than only this form.
        Dim objShell As New Shell32.Shell
        objShell.ToggleDesktop()
        objShell = Nothing

    End Sub


End Class
