Imports System.Data.OleDb
''' <summary>
''' A form for moving one subject's term scores between the database and Excel. On load, combo boxes
''' are filled from lookup tables. Picking a term loads its class details, the maximum class and
''' exam scores, and a student count. Generate Preview shows each student's raw scores for subjNo in
''' the grid, and Export copies that grid into a new workbook. Import puts a completed sheet back
''' into the grid, and Save rescales the raw scores and updates tbTermResults one student at a time.
''' v11DataAdapter and v11Connection are shared by every query, so each step first clears parameters
''' or resets v11DataSet. The grid is the hand-off between steps, and its columns are always read by
''' position.
''' </summary>
Public Class frmImportScores

    ''' <summary>
    ''' Sized to eight slots by AllocateFieldsinExcel, but only slots 0 to 3 are filled, and export
    ''' reads just dgviewerColumns of them.
    ''' </summary>
    Public ColumnHeader() As String
    ''' <summary>
    ''' Set to 4 by the export; it limits how many grid columns are copied per row.
    ''' </summary>
    Public dgviewerColumns As Integer
    ''' <summary>
    ''' Holds the latest student count: from the term query in PreviewTermData and
    ''' cmdGenPreview_Click, and from the bound table during export.
    ''' </summary>
    Public dgviewerRows As Integer
    ''' <summary>
    ''' Parallel arrays indexed by grid row and sized to xstud by PopulateDataVariables. Raw marks
    ''' come straight from the grid; cs, es and t_score are the scaled values written by
    ''' SaveTermScores.
    ''' </summary>
    Private raw_cs() As Double
    Private raw_es() As Double
    Private cs() As Double
    Private es() As Double
    Private t_score() As Double
    ''' <summary>
    ''' Student numbers from grid column 0, used as the row key in each UPDATE.
    ''' </summary>
    Private s() As String

    ''' <summary>
    ''' Centres sPanel on the form. The "/" gives a Double that is rounded into the Integer, so a
    ''' 1000-wide form with a 600-wide panel gives X = 200.
    ''' </summary>
    Private Sub ResizeForm()
        Dim X As Integer
        Dim Y As Integer

        X = (Me.Width - sPanel.Width) / 2
        Y = (Me.Height - sPanel.Height) / 2

        sPanel.Location = New Point(X, Y)
    End Sub
    ''' <summary>
    ''' Reset empties v11DataSet first so that Tables(0) is this query's result and not a leftover
    ''' table. The same load-and-list pattern is used by LOAD_TERMCODE, GET_CLASSALIAS and
    ''' LOAD_SUBJECTS.
    ''' </summary>
    Private Sub GET_CLASSNAME()
        Try
            Dim lookup_desc As String
            Dim dtcPopulate As DataTable
            Dim i As Integer
            Dim NoOfRows As Integer
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassName"
            v11DataAdapter.Fill(v11DataSet)
            dtcPopulate = v11DataSet.Tables(0)
            NoOfRows = dtcPopulate.Rows.Count
            cmbClass.Items.Clear()
            For i = 0 To NoOfRows - 1
                lookup_desc = Convert.ToString(dtcPopulate.Rows(i).Item(0))
                cmbClass.Items.Add(lookup_desc)
            Next
            ' A trailing blank entry lets the user clear the class selection.
            cmbClass.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LOAD_TERMCODE()
        Try
            Dim lookup_desc As String
            Dim dtcPopulate As DataTable
            Dim i As Integer
            Dim NoOfRows As Integer
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm"
            v11DataAdapter.Fill(v11DataSet)
            dtcPopulate = v11DataSet.Tables(0)
            NoOfRows = dtcPopulate.Rows.Count
            cmbTermCode.Items.Clear()
            For i = 0 To NoOfRows - 1
                lookup_desc = Convert.ToString(dtcPopulate.Rows(i).Item(0))
                cmbTermCode.Items.Add(lookup_desc)
            Next
            ' The placeholder goes after the real term codes, so the codes keep their query order
            ' at the top of the list.
            cmbTermCode.Items.Add("< Select >")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GET_CLASSALIAS()
        Try
            Dim lookup_desc As String
            Dim dtcPopulate As DataTable
            Dim i As Integer
            Dim NoOfRows As Integer
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassAlias"
            v11DataAdapter.Fill(v11DataSet)
            dtcPopulate = v11DataSet.Tables(0)
            NoOfRows = dtcPopulate.Rows.Count
            cmbAlias.Items.Clear()
            For i = 0 To NoOfRows - 1
                lookup_desc = Convert.ToString(dtcPopulate.Rows(i).Item(0))
                cmbAlias.Items.Add(lookup_desc)
            Next
            cmbAlias.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Connection strings must be set before the four lookups run. The combos must be filled before
    ''' xtermcode and xsubjcode are assigned to their Text, so the assigned values can match list
    ''' items.
    ''' </summary>
    Private Sub frmEnterStudentScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResizeForm()
        Me.Dock = DockStyle.Fill
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        LOAD_TERMCODE()
        GET_CLASSNAME()
        GET_CLASSALIAS()
        LOAD_SUBJECTS()

        ' When a term code has been handed in, the term and subject are fixed, and both typing and
        ' the lookup buttons are switched off.
        If xtermcode <> "" Then
            cmbTermCode.Text = xtermcode
            cmbS_1.Text = xsubjcode
            'disable these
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

        ' Runs last because its query reads cmbTermCode.Text. Without a handed-in term that text
        ' is usually empty, and chkIsSBA keeps its designed state unless exactly one tbTerm row
        ' matches.
        DetSubjectSBA(subjNo)
    End Sub
    Private Sub LOAD_SUBJECTS()
        Try
            Dim lookup_desc As String
            Dim dtcPopulate As DataTable
            Dim i As Integer
            Dim NoOfRows As Integer
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbSubject"
            v11DataAdapter.Fill(v11DataSet)
            dtcPopulate = v11DataSet.Tables(0)
            NoOfRows = dtcPopulate.Rows.Count
            cmbS_1.Items.Clear()
            For i = 0 To NoOfRows - 1
                lookup_desc = Convert.ToString(dtcPopulate.Rows(i).Item(0))
                cmbS_1.Items.Add(lookup_desc)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The lov_ values are set before me_LOV is created. After OK, lov_ID is added to the list if
    ''' it is missing, so that assigning it to Text selects a real item.
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim l As New me_LOV
        If l.ShowDialog() <> DialogResult.OK Then Exit Sub

        If cmbTermCode.Items.Contains(lov_ID) Then

        Else
            cmbTermCode.Items.Add(lov_ID)
        End If

        cmbTermCode.Text = lov_ID
    End Sub
    ''' <summary>
    ''' Same flow as the term lookup, but with lov_add True, and lov_Name is copied into the subject
    ''' name box.
    ''' </summary>
    Private Sub cmdLookupS_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS_1.Click
        lov_type = "Subject"
        lov_Table = "tbSubject"
        lov_add = True
        Dim l As New me_LOV
        If l.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbS_1.Items.Contains(lov_ID) Then

        Else

            cmbS_1.Items.Add(lov_ID)
        End If
        cmbS_1.Text = lov_ID
        txtS_1.Text = lov_Name
    End Sub
    ''' <summary>
    ''' Looks up the subject name for the typed or picked number. Parameters are cleared first
    ''' because the command object is reused. Anything other than exactly one match blanks the name.
    ''' </summary>
    Private Sub cmbS_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbS_1.SelectedIndexChanged
        Try
            Dim d As DataTable
            Dim ds As New DataSet
            myDataAdapter.SelectCommand.Parameters.Clear()
            myDataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbSubject WHERE fNo= @No"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@No", cmbS_1.Text)
            myDataAdapter.Fill(ds)
            d = ds.Tables(0)
            If d.Rows.Count = 1 Then
                Me.txtS_1.Text = Convert.ToString(d.Rows(0).Item(0))
            Else
                Me.txtS_1.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Subject Name")
        End Try
    End Sub
    ''' <summary>
    ''' Works in two steps: the term row gives the class code, start date and term, and that class
    ''' code then finds the class name, year and alias. If the term is not found, xClass stays
    ''' empty, the second query runs with "", and the class fields are blanked unless one row
    ''' matches.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        Dim xClass As String = ""
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=@TC"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TC", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet)
        Dim dtc As DataTable = v11DataSet.Tables(0)
        Dim NoOfRows As Integer = dtc.Rows.Count
        If NoOfRows = 1 Then
            xClass = Convert.ToString(dtc.Rows(0).Item(0))
            dateStartTerm.Value = Convert.ToDateTime(dtc.Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString(dtc.Rows(0).Item(2))

        Else
            ' Without a matching term, the start date falls back to the server's current date and
            ' time.
            dateStartTerm.Value = GetCurrentServerDateTime().Value
            cmbTerm.Text = ""
        End If
        ' A second Reset is needed because Tables(0) must be the class query's result, not the
        ' term row.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fAcademicYear,fAlias FROM tbClass WHERE fClassCode=@CC"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@CC", xClass)
        v11DataAdapter.Fill(v11DataSet)
        Dim dtc1 As DataTable = v11DataSet.Tables(0)
        Dim NoOfRows1 As Integer = dtc1.Rows.Count
        If NoOfRows1 = 1 Then
            cmbClass.Text = Convert.ToString(dtc1.Rows(0).Item(0))
            cmbAcademicYear.Text = Convert.ToString(dtc1.Rows(0).Item(1))
            cmbAlias.Text = Convert.ToString(dtc1.Rows(0).Item(2))
        Else
            cmbClass.Text = ""
            cmbAcademicYear.Text = ""
            cmbAlias.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Class details and totals are loaded before the count, so the boxes are filled even if the
    ''' preview then stops on an empty term.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        GetClassTermCordinator()
        GetTotalScores()
        PreviewTermData()
    End Sub
    ''' <summary>
    ''' Counts the term's students and updates the label and dgviewerRows. The loaded table is never
    ''' bound, so the grid keeps whatever it already shows.
    ''' </summary>
    Private Sub PreviewTermData()
        If cmbTermCode.Text = "" Then
            MsgBox("Select the class term to continue.", MsgBoxStyle.Exclamation, "Class Term")
            Exit Sub
        End If
        Dim SQLString As String
        Dim dt As DataTable
        Dim no_rows As Integer
        SQLString = ""

        SQLString = "SELECT * FROM tbTermResults WHERE fTermCode = @TC  order by fStudentName"
        v11Command = New OleDbCommand(SQLString, v11Connection)
        v11Command.Parameters.AddWithValue("@TC", cmbTermCode.Text)
        v11Connection.Open()
        Dim dr As OleDbDataReader = v11Command.ExecuteReader()
        Me.dgviewer.PreferredColumnWidth = dgviewer.Width / 4
        dt = New DataTable()
        ' The reader is fully read into the table here, before the connection is closed.
        dt.Load(dr)
        no_rows = dt.Rows.Count()
        dgviewerRows = no_rows
        ' For example, 1 row gives "1 Student found" and 5 rows give "5 Students found".
        If no_rows = 1 Then
            lblNoStudents.Text = no_rows & " Student found"
        ElseIf no_rows = 0 Then
            lblNoStudents.Text = "No Students found"
        ElseIf no_rows > 1 Then
            lblNoStudents.Text = no_rows & " Students found"
        End If
        v11Connection.Close()
    End Sub
    ''' <summary>
    ''' The handed-in codes are cleared so the next opening of the form takes the unlocked branch in
    ''' Load.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        xtermcode = ""
        xsubjcode = ""
        Me.Close()
    End Sub


    ''' <summary>
    ''' Reads the maximum class and exam scores for this term and subjNo, using the first row if
    ''' several match. If none exist, both default to 100, and later code reads them back with Val.
    ''' </summary>
    Private Sub GetTotalScores()
        Dim ds_variable As New DataSet
        Dim d As DataTable
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT ftotalcs,ftotales  FROM tbTotalScores WHERE ftermcode= @TC and fsubjno = " & subjNo
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TC", cmbTermCode.Text)
        v11DataAdapter.Fill(ds_variable)
        d = ds_variable.Tables(0)
        If d.Rows.Count > 0 Then
            Me.txtTotalClassScore.Text = Convert.ToDouble(d.Rows(0).Item(0))
            Me.txtTotalExamScore.Text = Convert.ToDouble(d.Rows(0).Item(1))
        Else
            Me.txtTotalClassScore.Text = 100
            Me.txtTotalExamScore.Text = 100
        End If

    End Sub

    ''' <summary>
    ''' Writes the two totals: it updates the existing row if one exists, otherwise it inserts one.
    ''' The existence check and the insert use cmbTermCode.Text, while the update matches on
    ''' subjTermCode, with Nothing sent as an empty string.
    ''' </summary>
    Private Sub SaveTotalScores()
        Dim ds_variable As New DataSet
        Dim d As DataTable
        Dim b As Boolean = False
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT *  FROM tbTotalScores WHERE ftermcode= @TC and fsubjno = " & subjNo
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TC", cmbTermCode.Text)
        v11DataAdapter.Fill(ds_variable)
        d = ds_variable.Tables(0)
        If d.Rows.Count > 0 Then
            b = True
        Else
            b = False
        End If
        If b = True Then
            v11DataAdapter.UpdateCommand.Parameters.Clear()
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE  tbTotalScores SET  ftotalcs ='" & Val(txtTotalClassScore.Text) & "', ftotales='" & Val(Me.txtTotalExamScore.Text) & "' WHERE fsubjno=" & subjNo & " AND fTermCode=@TC"
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@TC", If(subjTermCode, ""))
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()
        Else
            v11DataAdapter.InsertCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbTotalScores(ftermcode, fsubjno ,ftotalcs,ftotales) VALUES(@TC , '" & subjNo & "','" & Val(txtTotalClassScore.Text) & "','" & Val(txtTotalExamScore.Text) & "')"
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("@TC", cmbTermCode.Text)
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
        End If
    End Sub
    ''' <summary>
    ''' The labels are built first because they become both the SQL column aliases and the Excel
    ''' headers. A class total of "40" gives "Raw Class Score (40%)". The totals are saved before
    ''' the empty-term check, so they are written even when the preview stops.
    ''' </summary>
    Private Sub cmdGenPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenPreview.Click
        'set these
        raw_cs_label = "Raw Class Score (" & Val(Me.txtTotalClassScore.Text) & "%)"
        raw_es_label = "Raw Exam Score (" & Val(Me.txtTotalExamScore.Text) & "%)"
        SaveTotalScores()

        If cmbTermCode.Text = "" Then
            MsgBox("Select the class term to continue.", MsgBoxStyle.Exclamation, "Class Term")
            Exit Sub
        End If

        Try
            Dim SQLString, fcs, fes As String
            Dim dt As DataTable
            Dim no_rows As Integer
            Dim dr As OleDbDataReader

            SQLString = ""
            ' Score columns are picked per subject, so subjNo 3 reads fcs_3 and fes_3.
            fcs = "fcs_" & subjNo
            fes = "fes_" & subjNo

            ' With integrity on, the second column holds the exam number and rows are ordered by
            ' it, so names are not shown. With it off, names are shown in name order.
            If chkEnforceMarkingIntegrity.Checked = True Then
                SQLString = "SELECT fStudentNo as [Student Number],fStudentEnrolledNo as [Exam Number] , " + fcs + " as [" + raw_cs_label + "] , " + fes + " as [" + raw_es_label + "]" + "   FROM tbTermResults WHERE fTermCode = @TC  order by fStudentEnrolledNo"
            Else
                SQLString = "SELECT fStudentNo as [Student Number],fStudentName  as [Student Name], " + fcs + " as [" + raw_cs_label + "] , " + fes + " as [" + raw_es_label + "]" + "   FROM tbTermResults WHERE fTermCode = @TC  order by fStudentName"
            End If

            v11Command = New OleDbCommand(SQLString, v11Connection)
            v11Command.Parameters.AddWithValue("@TC", cmbTermCode.Text)
            v11Connection.Open()
            dr = v11Command.ExecuteReader()
            Me.dgviewer.PreferredColumnWidth = dgviewer.Width / 4
            dt = New DataTable()
            dt.Load(dr)
            ' Binds the grid in the fixed order student number, name or exam number, raw class
            ' score, raw exam score. Export and PopulateDataVariables rely on this order by
            ' position.
            dgviewer.DataSource = dt
            no_rows = dt.Rows.Count()
            dgviewerRows = no_rows

            If no_rows = 1 Then
                lblNoStudents.Text = no_rows & " Student found"
            ElseIf no_rows = 0 Then
                lblNoStudents.Text = "No Students found"
            ElseIf no_rows > 1 Then
                lblNoStudents.Text = no_rows & " Students found"
            End If
            v11Connection.Close()
        Catch ex As Exception
            ' Closes a connection left open by the failure so that the next Open does not fail.
            If v11Connection.State <> ConnectionState.Closed Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Generation error")
        End Try

    End Sub
    ''' <summary>
    ''' Finally closes the connection even if the update throws. The exception still reaches the
    ''' caller, so a failed log also stops the export.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity =@Activity WHERE fUserID = @UserID"
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@Activity", activity)
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Headers must match the preview's column aliases. The second header follows the integrity
    ''' check box, just as the preview query does.
    ''' </summary>
    Private Sub AllocateFieldsinExcel()
        Dim NoOfcol As Integer = 8

        ReDim ColumnHeader(NoOfcol - 1)
        Dim student_label As String = ""

        If chkEnforceMarkingIntegrity.Checked = True Then
            student_label = "Exam Number"
        Else
            student_label = "Student Name"
        End If

        ColumnHeader(0) = "Student Number"
        ColumnHeader(1) = student_label

        ColumnHeader(2) = raw_cs_label
        ColumnHeader(3) = raw_es_label

    End Sub

    ''' <summary>
    ''' Copies the first four grid columns of every row into a DataTable, then writes it cell by
    ''' cell into a new workbook, with headers in row 1 and data from row 2. The file is saved in My
    ''' Documents and opened for the user.
    ''' </summary>
    Private Sub cmdExportToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportToExcel.Click
        Dim excelX As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            Call LogUserActivityInMonitor("Exports " & cmbTermCode.Text & " data to excel")

            ' Or evaluates both counts, and either being zero stops the export before Excel is
            ' started.
            If Me.dgviewer.VisibleColumnCount = 0 Or Me.dgviewer.VisibleRowCount = 0 Then
                MsgBox("There is no data to export into Microsoft Excel!", MsgBoxStyle.Exclamation, "Export")
                Exit Sub
            End If

            AllocateFieldsinExcel()

            Dim DSResults As New DataSet
            DSResults.Tables.Add()
            dgviewerColumns = 4   'four major columns

            'update data table columns
            Dim column As Integer
            Dim row As Integer
            Dim rown As DataRow

            For column = 0 To dgviewerColumns - 1
                DSResults.Tables(0).Columns.Add(ColumnHeader(column))
            Next

            'add row
            dgviewerRows = CType(dgviewer.DataSource, DataTable).Rows.Count
            For row = 0 To dgviewerRows - 1
                rown = DSResults.Tables(0).NewRow
                For column = 0 To dgviewerColumns - 1
                    rown(column) = dgviewer.Item(row, column)
                Next
                DSResults.Tables(0).Rows.Add(rown)
            Next


            excelX = New Microsoft.Office.Interop.Excel.ApplicationClass

            Dim mWorkBooks As Microsoft.Office.Interop.Excel.Workbook = excelX.Workbooks.Add
            Dim mWorkSheets As Microsoft.Office.Interop.Excel.Worksheet = mWorkBooks.ActiveSheet

            Dim i As Integer
            Dim j As Integer
            Dim FileName As String

            Dim DT As DataTable = DSResults.Tables(0)
            Dim DC As DataColumn
            Dim DR As DataRow

            'Export the Columns to excel file
            i = 0
            j = 0
            For Each DC In DT.Columns
                ' Excel cells are 1-based, so the counter is raised before use.
                i = i + 1
                excelX.Cells(1, i) = DC.ColumnName
            Next

            'Export the rows to excel file

            For Each DR In DT.Rows
                j = j + 1
                i = 0
                For Each DC In DT.Columns
                    i = i + 1
                    ' The j + 1 offset keeps data rows under the header row.
                    excelX.Cells(j + 1, i) = DR(DC.ColumnName)
                Next
            Next

            mWorkSheets.Columns.AutoFit()

            ' The time part joins hour and minute without padding, so 9:05 gives "95".
            FileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & SafeFileName(cmbClass.Text & "-Term " & cmbTerm.Text & " - " & cmbAcademicYear.Text & "-" & txtS_1.Text & "-" + Now.Hour.ToString() + Now.Minute.ToString + ".xls")

            'Make sure that we have write permission to file otherwise stop and inform user.
            Dim os_writable As Boolean = False
            Try
                Dim fstream_os As System.IO.FileStream = System.IO.File.OpenWrite(FileName)
                fstream_os.Close()

            Catch ex As Exception
                os_writable = False
            End Try
            'check if the file exists if it does delete it and write over it.
            If System.IO.File.Exists(FileName) Then
                System.IO.File.Delete(FileName)
            End If

            ' The old file has just been deleted, so SaveAs writes a new file at the path.
            mWorkBooks.SaveAs(FileName)
            ' The saved file is opened again in the same Excel instance before that instance is
            ' made visible.
            excelX.Workbooks.Open(FileName)

            excelX.Visible = True
            Me.lblImportedFile.Text = "Exported and saved to : " & FileName


        Catch ex As Exception
            ' Excel is only shut down if it was never shown, so a workbook already in front of the
            ' user is left open. DisplayAlerts is turned off so Quit does not ask to save.
            If excelX IsNot Nothing AndAlso Not excelX.Visible Then
                excelX.DisplayAlerts = False
                excelX.Quit()
            End If
            MsgBox(ex.Message & "The office suite on your system might not be supported.", MsgBoxStyle.Exclamation, "Not supported")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the grid, shows frmExcelSheet, then reads the chosen workbook through the ACE OLE DB
    ''' provider. The sheet name is taken from xsheet after that form closes.
    ''' </summary>
    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        ' Open File Dialog to find Completed Marksheet 
        Dim xfile As String = ""
        Dim SQLstring As String
        Try
            Me.dgviewer.DataSource = Nothing
            Me.dgviewer.Refresh()

            Dim excelsheet As New frmExcelSheet
            excelsheet.ShowDialog()

            With OpenExcelDialog
                .Filter = "Students Subject's Score | *.xls*"
                .Title = "VallaFen - Find Completed Score Excel File"
            End With
            'open excel Dialog
            If OpenExcelDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            xfile = OpenExcelDialog.FileName
            ' This local connection hides the form's myConnection field, so the connection set up
            ' in Load is not touched.
            Dim myConnection As OleDb.OleDbConnection
            Dim excelAdapter As OleDb.OleDbDataAdapter 'import excel file
            myConnection = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & xfile & ";Extended Properties=Excel 12.0;")
            Dim mydataset As New DataSet
            myConnection.Open()
            ' The trailing $ in the bracketed name selects the whole worksheet. The provider's
            ' default treats the first row as column names.
            SQLstring = "Select * from [" & xsheet & "$]"
            excelAdapter = New OleDb.OleDbDataAdapter(SQLstring, myConnection)
            excelAdapter.Fill(mydataset)

            ' The imported sheet replaces the grid contents. Save reads columns 0, 2 and 3 by
            ' position, so the sheet must keep the exported column order.
            dgviewer.DataSource = mydataset.Tables(0)
            Me.lblImportedFile.Text = "Data was Imported from : " & xfile

            myConnection.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Import error")
            ' xfile is still empty if the failure came before a file was chosen.
            Me.lblImportedFile.Text = "There was an error trying to import scores from: " & xfile
        End Try

    End Sub

    ''' <summary>
    ''' Sends one UPDATE per row from 0 to xstud - 1, keyed by student number and term, over a
    ''' single open connection. A student with no matching row is updated silently in zero rows. On
    ''' error the connection is closed and the exception is rethrown to cmdSave_Click.
    ''' </summary>
    Private Sub SaveTermScores()
        Try
            Dim noofrows As Integer
            Dim fcs, fes As String
            Dim numrows As Integer

            noofrows = xstud

            fcs = "fcs_" & subjNo
            fes = "fes_" & subjNo

            v11Connection.Open()
            For numrows = 0 To noofrows - 1
                v11DataAdapter.UpdateCommand.Parameters.Clear()
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  tbTermResults SET  " + fcs & "= '" & raw_cs(numrows) & "', " + fes & " ='" & Me.raw_es(numrows) & "', " + subjClassScoreField & "= '" & Me.cs(numrows) & "', " + subjExamsScoreField & " ='" & Me.es(numrows) & "', " + subjTotalField & "='" & Me.t_score(numrows) & "' WHERE fStudentNo= @SN AND fTermCode=@TC"
                ' A Nothing student number is sent as an empty string.
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@SN", If(s(numrows), ""))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@TC", cmbTermCode.Text)
                v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            Next
            v11Connection.Close()
        Catch ex As Exception
            If v11Connection.State <> ConnectionState.Closed Then v11Connection.Close()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Saving is refused while chkIsSBA is checked. The arrays are filled before SaveTermScores
    ''' runs because they are only sized in PopulateDataVariables.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If chkIsSBA.Checked = True Then
            MsgBox("Scores can be automatically recorded from SBA table.", MsgBoxStyle.Exclamation, "SBA Enabled")
            Exit Sub
        End If

        Try
            PopulateDataVariables()

            SaveTermScores()
            MsgBox("Term students' scores successfully imported.", MsgBoxStyle.Information, "Scores")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Score Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sizes every array to xstud, not to the grid's row count, so the grid must hold at least
    ''' xstud rows. When xstud is 0, ReDim to -1 gives empty arrays and the loop is skipped.
    ''' </summary>
    Private Sub PopulateDataVariables()
        Try
            'populate variables with data
            ' CREATES A DYNAMIC ARRAY
            ReDim raw_cs(xstud - 1)
            ReDim raw_es(xstud - 1)
            ReDim cs(xstud - 1)
            ReDim es(xstud - 1)
            ReDim t_score(xstud - 1)

            ReDim s(xstud - 1)

            'ADD VALUES TO ARRAY (ITEMS 1)
            Dim x As Integer
            For x = 0 To xstud - 1
                ' All conversions finish before any update is sent, so an empty or non-numeric
                ' cell stops the save with nothing written.
                s(x) = CStr(dgviewer.Item(x, 0))
                raw_cs(x) = CDbl(dgviewer.Item(x, 2))
                raw_es(x) = CDbl(dgviewer.Item(x, 3))
                ' With a raw 30, a class total of 40 and ex_ClassScore 0.3, this gives 30 / 40 ×
                ' 0.3 × 100 = 22.5. A total box that Val reads as 0 gives Infinity or NaN, not an
                ' exception, because these are Doubles.
                cs(x) = ((raw_cs(x) / Val(txtTotalClassScore.Text)) * ex_ClassScore * 100)
                es(x) = ((raw_es(x) / Val(txtTotalExamScore.Text)) * ex_ExamsScore * 100)
                ' With an exam raw 60 out of 100 and ex_ExamsScore 0.7, es is 42, so the total is
                ' 22.5 + 42 = 64.5.
                t_score(x) = cs(x) + es(x)

            Next x
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub lblTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTerm.Click
        MsgBox(cmbTerm.Text, MsgBoxStyle.Information, "Term")
    End Sub

    ''' <summary>
    ''' Shell.ToggleDesktop shows or hides the desktop for all windows, not just this form.
    ''' </summary>
    Private Sub picMinimizeForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimizeForm.Click
        Dim shell As New Shell32.Shell
        shell.ToggleDesktop()
        shell = Nothing
    End Sub

    ''' <summary>
    ''' Regenerates the preview so the second column and the row order follow the check box. This
    ''' also saves the totals again.
    ''' </summary>
    Private Sub chkEnforceMarkingIntegrity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnforceMarkingIntegrity.CheckedChanged
        cmdGenPreview_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reads the per-subject column fSubject_&lt;n&gt;_SBA for the current term. "Yes" and "No" set
    ''' the check box directly, and "SYS" defers to the school-wide setting. Any other value, or a
    ''' row count other than one, leaves the box as it is.
    ''' </summary>
    Private Sub DetSubjectSBA(ByVal parSubjNo As Integer)
        Dim ds As New DataSet
        Dim d As DataTable
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fSubject_" & parSubjNo & "_SBA  FROM tbterm WHERE ftermcode= @TC"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TC", cmbTermCode.Text)
        v11DataAdapter.Fill(ds)
        d = ds.Tables(0)
        Dim xout As String
        xout = ""
        If d.Rows.Count = 1 Then
            xout = Convert.ToString(d.Rows(0).Item(0))

            If xout = "Yes" Then
                chkIsSBA.Checked = True
            ElseIf xout = "No" Then
                chkIsSBA.Checked = False
            ElseIf xout = "SYS" Then
                CheckSchoolSBASettings()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects exactly one row in tbSBA. "Yes" checks the box and any other value clears it. Zero
    ''' or several rows leave the box unchanged and show a warning instead.
    ''' </summary>
    Private Sub CheckSchoolSBASettings()
        Try
            Dim lookup_desc As String
            Dim dtcPopulate As DataTable

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableSBA FROM tbSBA"
            v11DataAdapter.Fill(v11DataSet)
            dtcPopulate = v11DataSet.Tables(0)

            If dtcPopulate.Rows.Count = 1 Then
                lookup_desc = Convert.ToString(dtcPopulate.Rows(0).Item(0))
                If lookup_desc = "Yes" Then
                    chkIsSBA.Checked = True
                Else
                    chkIsSBA.Checked = False
                End If

            Else
                MsgBox("There is problem with SBA settings. Contact the administrator for help.", MsgBoxStyle.Exclamation, "SBA Settings")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Check School SBA Settings")
        End Try
    End Sub
End Class
