' Windows form that moves lists of new students between Excel workbooks and the tbStudent table.
' On load it centres its panel, points both connections at appServer, and fills the academic year,
' term and student ID prefix from the database. Import reads a chosen sheet into dgviewer and
' records the row count in studImportNo; Save then walks that many grid rows and inserts one
' tbStudent record per row. Export builds a blank five-column sheet from ColumnHeader and opens it
' in Excel for filling in. Import must run before Save, because Save trusts studImportNo and the
' grid's current rows.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing
Imports System.IO.File
Imports Microsoft.Office.Interop

Public Class frmStudentsImport
    ''' <summary>
    ''' Excel heading texts, filled by AllocateFieldsinExcel; the export copy loop indexes it from 0
    ''' to dgviewerColumns - 1, so it must hold at least that many entries.
    ''' </summary>
    Public ColumnHeader() As String
    Public dgviewerColumns As Integer
    ''' <summary>
    ''' Number of grid rows the export copies into its DataSet; the export loop runs from 0 to this
    ''' value minus one and never changes it.
    ''' </summary>
    Public dgviewerRows As Integer
    ''' <summary>
    ''' Data row count of the last successful import; both SaveImportedStudents overloads loop
    ''' exactly this many times, so with 0 the loop inserts nothing.
    ''' </summary>
    Dim studImportNo As Integer = 0
    ''' <summary>
    ''' First character of the school name, or "I"; set once by LoadSchool and used as the first
    ''' character of every generated student number.
    ''' </summary>
    Dim mySchool_Prefix_for_student_ID As String = ""
    ''' <summary>
    ''' Full name of the row currently being saved, kept at class level so the save error message
    ''' can say which student failed.
    ''' </summary>
    Dim error_Student_Full_Name As String = ""

    ''' <summary>
    ''' Centres sPanel inside the form. The "/" division yields a Double that Option Strict Off
    ''' rounds into the Integer, e.g. (1000 - 601) / 2 = 199.5 becomes 200.
    ''' </summary>
    Private Sub ResizeForm()
        'me resize
        Dim X, Y As Integer
        X = (Me.Width - sPanel.Width) / 2
        Y = (Me.Height - sPanel.Height) / 2
        sPanel.Location = New System.Drawing.Point(X, Y)
    End Sub

    Private Sub frmEnterStudentScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResizeForm()
        ' Docking happens after ResizeForm, so the centring uses the form's size before it fills
        ' its parent.
        Me.Dock = DockStyle.Fill

        'Return server connection
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer

        ' Both lookups below read the database, so the connection strings must be set first.
        GetCurrentAYnTerm()

        LoadSchool()

    End Sub

    ''' <summary>
    ''' Copies the current academic year and term from tbOFFICE into the two combo boxes; the export
    ''' file name and every inserted student use them.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()

        'Get Current AY and Term
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet)
        Dim dTb As DataTable = v11DataSet.Tables(0)
        ' Convert.ToString turns a DBNull value into an empty string rather than throwing.
        cmbAcademicYear.Text = Convert.ToString(dTb.Rows(0).Item(0))
        cmbTerm.Text = Convert.ToString(dTb.Rows(0).Item(1))

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdGenPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes the given activity text into tbUserMonitor for the current user; the connection is
    ''' closed in Finally even when the update fails.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)

        'add activity to user monitor class
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity = ? WHERE fUserID = ?"
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@activity", activity)
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@userid", fappuserid)
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Sets the five heading texts for the exported sheet; their order must match the grid column
    ''' order that the export copies by index.
    ''' </summary>
    Private Sub AllocateFieldsinExcel()
        Dim hdSize As Integer = 5

        ReDim ColumnHeader(hdSize - 1)

        ColumnHeader(0) = "Last Name"
        ColumnHeader(1) = "First Name"
        ColumnHeader(2) = "Middle Name"
        ColumnHeader(3) = "Gender"
        ColumnHeader(4) = "Current Class"

    End Sub

    ''' <summary>
    ''' Builds an empty student list template in Excel. First it loads the tbStudent column layout
    ''' into the grid, then it copies headings and grid rows into a new DataSet, writes that to a
    ''' new workbook, saves it under My Documents and shows it.
    ''' </summary>
    Private Sub cmdExportToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportToExcel.Click

        'show data into table
        Dim dTable As DataTable
        Try
            Dim myquery As String = ""

            myquery = "SELECT fLastName as [Last Name],fFirstName as [First Name], fMiddleName as [Middle Name] ,fGender as [Gender (Male or Female)]  , fClassAdmittedInto as [Current Class]   FROM tbStudent WHERE fStudentNo= @StudentNo"

            'add parameters

            v11Command = New OleDb.OleDbCommand(myquery, v11Connection)
            ' Binding an empty student number means only rows whose fStudentNo equals the empty
            ' string come back, so the grid normally holds just the aliased column headings.
            v11Command.Parameters.AddWithValue("@StudentNo", "")

            v11Connection.Open()
            Dim reader As OleDb.OleDbDataReader = v11Command.ExecuteReader()

            dgviewer.PreferredColumnWidth = dgviewer.Width / 5
            dTable = New DataTable
            dTable.Load(reader)

            dgviewer.DataSource = dTable
            v11Connection.Close()

        Catch ex As Exception
            ' A failure here is only reported; the Excel step below still runs.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Generation error")
        End Try

        Dim app As Excel.ApplicationClass = Nothing
        Try
            'allocate columns into excel sheet
            AllocateFieldsinExcel()
            Dim ds As DataSet
            Dim dt As DataTable
            Dim row As DataRow
            Dim column As DataColumn
            Dim columnCount As Integer
            Dim rowCount As Integer
            Dim workbook As Excel.Workbook
            Dim cellTrade As Excel.Worksheet
            Dim filename As String
            Dim WriteAccess As Boolean

            'new excel data
            ds = New DataSet
            ds.Tables.Add()

            'get the first three columns into our new table
            dgviewerColumns = 5
            For a As Integer = 0 To (dgviewerColumns - 1)
                ds.Tables(0).Columns.Add(ColumnHeader(a))
            Next

            For i As Integer = 0 To dgviewerRows - 1
                row = ds.Tables(0).NewRow
                For X As Integer = 0 To (dgviewerColumns - 1)
                    ' dgviewer.Item(i, X) reads grid row i, column X.
                    row(X) = dgviewer.Item(i, X)
                Next
                ds.Tables(0).Rows.Add(row)
            Next

            'add existing table
            app = New Excel.ApplicationClass()
            workbook = app.Workbooks.Add()
            cellTrade = workbook.ActiveSheet

            dt = ds.Tables(0)
            columnCount = 0
            rowCount = 0

            'export data columns
            For Each column In dt.Columns
                columnCount = columnCount + 1
                ' Excel cells are 1-based, so headings fill row 1 and data starts at row 2, hence
                ' rowCount + 1 below.
                app.Cells(1, columnCount) = column.ColumnName
            Next
            'export data values
            For Each row In dt.Rows
                rowCount = rowCount + 1
                columnCount = 0
                For Each column In dt.Columns
                    columnCount = columnCount + 1
                    app.Cells(rowCount + 1, columnCount) = row(column.ColumnName)
                Next
            Next

            'autofit values in all columns
            cellTrade.Columns.AutoFit()

            'save file
            filename = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + SafeFileName("New Students " + cmbClass.Text + "-Term " + cmbTerm.Text + " - " + cmbAcademicYear.Text + "-" & Now.Hour & Now.Minute & ".xls")
            'check if file is write protected
            WriteAccess = False
            Try
                ' OpenWrite creates the file when it is missing, so the Exists check that follows
                ' finds it and deletes it before SaveAs.
                Dim CheckFile As FileStream = System.IO.File.OpenWrite(filename)
                CheckFile.Close()
            Catch ee As Exception
                'can't open for write access
                WriteAccess = False
            End Try
            If System.IO.File.Exists(filename) = True Then
                System.IO.File.Delete(filename)
            End If
            workbook.SaveAs(filename)
            'open excel sheet
            app.Workbooks.Open(filename)
            app.Visible = True

            lblImportedFile.Text = "Exported and saved to : " + filename

        Catch ex As Exception
            ' Excel is quit only while still hidden, so a workbook already shown to the user stays
            ' open after a later error.
            If app IsNot Nothing AndAlso Not app.Visible Then
                app.DisplayAlerts = False
                app.Quit()
            End If
            MsgBox(ex.Message + "The office suite on your system might not be supported.", MsgBoxStyle.Exclamation, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Asks which sheet to read through frmExcelSheet, lets the user pick a workbook, then reads
    ''' sheet xsheet through the ACE OLE DB provider into the grid. Cancelling the file dialog
    ''' leaves the grid cleared and the count label at "...".
    ''' </summary>
    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        lblNoStudents.Text = "..."

        Dim conString As String = ""
        Dim cn As New System.Data.OleDb.OleDbConnection()
        Try
            ' Clearing the grid first means a failed import leaves no rows from an earlier import
            ' behind for Save to pick up.
            dgviewer.DataSource = Nothing
            dgviewer.Refresh()

            Dim x As New frmExcelSheet
            x.ShowDialog()

            With OpenExcelDialog

                .Filter = "Students List | *.xls*"
                .Title = "VallaFen - Find Students Excel File"

            End With

            If OpenExcelDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

            conString = OpenExcelDialog.FileName

            ' With these extended properties the provider takes the sheet's first row as column
            ' names, so studImportNo counts only the rows beneath it.
            cn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + conString + ";Extended Properties=Excel 12.0;"
            Dim ds As New DataSet

            cn.Open()

            ' The sheet name is wrapped as [name$], the form the Excel provider expects for a
            ' whole worksheet.
            Dim da As New System.Data.OleDb.OleDbDataAdapter("Select * from [" & xsheet & "$]", cn)

            dgviewer.PreferredColumnWidth = dgviewer.Width / 5

            da.Fill(ds)

            dgviewer.DataSource = ds.Tables(0)

            ' The count is stored only after a successful fill, and the save loops read exactly
            ' this many grid rows.
            studImportNo = ds.Tables(0).Rows.Count

            lblNoStudents.Text = "Number of Students Imported: " & studImportNo

            MsgBox("Import was successful. Verify the data before saving the data into the database.", MsgBoxStyle.Information, "Import Successful")
            lblImportedFile.Text = "Data was Imported from : " + conString
            cn.Close()
        Catch ex As Exception
            ' Closing an OleDbConnection that never opened does not throw, so this is fine when
            ' the failure came before cn.Open.
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Import error")
            lblImportedFile.Text = "There was an error trying to import Student information " + conString
        End Try
    End Sub

    Private Sub picMinimizeForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimizeForm.Click
        Dim x As Shell32.Shell
        x = New Shell32.Shell
        ' Shell.ToggleDesktop toggles between showing the desktop and restoring the windows.
        x.ToggleDesktop()
        x = Nothing
    End Sub

    ''' <summary>
    ''' After two confirmations, picks the save routine: with chkOneClass ticked every row gets
    ''' cmbClass, which must not be blank; otherwise each row's class comes from grid column 4.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Try
            MsgBox("What you are about to do cannot be reveresed unless deleted one after the other on the Student Registration Form.", MsgBoxStyle.Information, "Warning")
            'confirm selection of update option
            If MsgBox("Do you still want to save these students in the system?", MsgBoxStyle.YesNo, "Save Students?") <> MsgBoxResult.Yes Then
                MsgBox("The process has been canceled. No changes has been made.", MsgBoxStyle.Information, "Canceled")
                Exit Sub
            End If
            If chkOneClass.Checked = True Then
                If cmbClass.Text = "" Then
                    MsgBox("Please select the class since students are specified to be in one class.", MsgBoxStyle.Information, "Students' Class")
                    cmbClass.Focus()
                    Exit Sub
                Else
                    SaveImportedStudents(Trim(cmbClass.Text))
                End If
            Else
                SaveImportedStudents()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Import Students")
        End Try

    End Sub

    ''' <summary>
    ''' Reads tbClientSchool; exactly one row gives the first letter of its school name as the ID
    ''' prefix, and any other row count gives "I". An empty school name makes Substring throw, the
    ''' message is shown and the prefix keeps its earlier value.
    ''' </summary>
    Private Sub LoadSchool()
        'get school name
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fSchoolName FROM tbClientSchool"
            v11DataAdapter.Fill(v11DataSet)
            Dim dTb As DataTable = v11DataSet.Tables(0)
            If dTb.Rows.Count = 1 Then
                mySchool_Prefix_for_student_ID = Convert.ToString(dTb.Rows(0).Item(0)).Substring(0, 1)
            Else
                mySchool_Prefix_for_student_ID = "I"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts studImportNo grid rows, all with the class typed in cmbClass. The whole batch runs
    ''' over one open connection without a transaction, so rows inserted before a failing row stay
    ''' in tbStudent.
    ''' </summary>
    Private Sub SaveImportedStudents(ByVal studClass As String)

        Dim studLname, studFname, studMname, studGender As String
        Dim studNo As String
        Try

            'add activity to user monitor class
            LogUserActivityInMonitor("Save " & studImportNo & " Imported Students")
            'holds student's new number
            studNo = ""
            v11Connection.Open()
            For id_cnt As Integer = 0 To (studImportNo - 1)
                'get columns for student data
                Try
                    ' When a cell read throws (no such column, or a DBNull that cannot become a
                    ' String) the field falls back to a default: empty names, "Male" gender.
                    studLname = dgviewer(id_cnt, 0)
                Catch exp As Exception
                    studLname = ""
                End Try
                Try
                    studFname = dgviewer(id_cnt, 1)
                Catch exp As Exception
                    studFname = ""
                End Try
                Try
                    studMname = dgviewer(id_cnt, 2)
                Catch exp As Exception
                    studMname = ""
                End Try
                Try
                    studGender = dgviewer(id_cnt, 3)
                Catch exp As Exception
                    studGender = "Male"
                End Try

                'get student's number
                'make new id
                studNo = mySchool_Prefix_for_student_ID & cmbAcademicYear.Text.Substring(2, 2) & studGender.Substring(0, 1) & Now.Second & studLname.Substring(0, 1) & id_cnt
                'make full name
                error_Student_Full_Name = Trim(Trim(Trim(studLname) + " " + Trim(studFname) + " " + Trim(studMname)))
                ' The command text is rebuilt and the parameters cleared on every row; the fifteen
                ' "?" markers are filled strictly in the order of the AddWithValue calls below,
                ' and all other columns get fixed literals.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbStudent(fStudentNo,fLastName,fFirstName,fMiddleName,fOrderOfName,fFullName,feyelenses,fheight,fweight,fleftie,fcomplexion,fscholarship,fbatch,fAllergies,fMobile,fNote,fCityTown,fSuburb,fHouseNo,fGender,fEmail,fPrevClass,fClassAdmittedInto,fUserID,fCreatedDate,fCreatedTime,fDOB,fExitDate,fAdmissionDate,fStatus,fReligion,fPreviousSchool,fMaternal,fPaternal,fGuardian,fAcademicStatus,fPhysicalStatus,fBloodGroup,fSickler,fSpecialDiet,fLikes,fDislikes,fHobies,fPersonality,fNationality,fRegion,fDistrict,fSiblings,fPayForBus,fPayForFeeding,fPayForOnlyBooks,fAcademicYearAdmitted,fAcademicYearTermAdmitted)" + _
                "VALUES(? , ? , ? , ? , 'LFM' , ? , 'No' , '1.1' , '25' , 'No' , 'Fair' , '' , '' , '' , '' , '' , '' , '' , '' , ? , 'student@school.example' , '' , ? , ? ,  ? ,  ? ,  ? ,  ? ,  ? , 'Registered' , 'Christian' , '' , '' , '' , '' , 'Good' , '' , '' , 'No' , 'None' , '' , '' , '' , '' , 'Ghanaian' , '' , '' , '0' , 'Yes' , 'Yes' , 'No' , ? , ?)"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("@StudentNo", studNo)
                    .AddWithValue("@LastName", Trim(studLname))
                    .AddWithValue("@FirstName", Trim(studFname))
                    .AddWithValue("@MiddleName", Trim(studMname))
                    .AddWithValue("@FullName", error_Student_Full_Name)
                    .AddWithValue("@Gender", Trim(studGender))
                    ' The class comes from cmbClass.Text, the same trimmed value cmdSave checked
                    ' was not blank.
                    .AddWithValue("@Class", Trim(cmbClass.Text))
                    .AddWithValue("@UserID", fappuserid)
                    ' All five date fields get the same current time converted to text with the
                    ' machine's culture settings.
                    .AddWithValue("@CreatedDate", CStr(Now))
                    .AddWithValue("@CreatedTime", CStr(Now))
                    .AddWithValue("@DOB", CStr(Now))
                    .AddWithValue("@ExitDate", CStr(Now))
                    .AddWithValue("@AdmissionDate", CStr(Now))
                    .AddWithValue("@AcademicYear", Trim(cmbAcademicYear.Text))
                    .AddWithValue("@Term", Trim(cmbTerm.Text))
                End With
                v11DataAdapter.InsertCommand.ExecuteNonQuery()

            Next
            v11Connection.Close()
            MsgBox("Imported Students successfully registered.", MsgBoxStyle.Information, "Imported Students - One Class")
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & vbNewLine & error_Student_Full_Name & vbNewLine & "Try again please.", MsgBoxStyle.Exclamation, "Save Imported Students - One Class")
        Finally
            v11Connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Same insert as the one-class overload, but each student's class is read from grid column 4
    ''' and falls back to "Default" when that cell cannot be read.
    ''' </summary>
    Private Sub SaveImportedStudents()

        Dim studNo As String
        Dim studLname, studFname, studMname, studGender, studCurrClass As String

        Try

            'add activity to user monitor class
            LogUserActivityInMonitor("Save " & studImportNo & " Imported Students")
            'holds student's new number
            studNo = ""
            v11Connection.Open()
            For id_cnt As Integer = 0 To (studImportNo - 1)
                'get columns for student data
                Try
                    studLname = dgviewer(id_cnt, 0)
                Catch exp As Exception
                    studLname = ""
                End Try
                Try
                    studFname = dgviewer(id_cnt, 1)
                Catch exp As Exception
                    studFname = ""
                End Try
                Try
                    studMname = dgviewer(id_cnt, 2)
                Catch exp As Exception
                    studMname = ""
                End Try
                Try
                    studGender = dgviewer(id_cnt, 3)
                Catch exp As Exception
                    studGender = "Male"
                End Try
                Try
                    ' Column 4 lines up with the "Current Class" heading of the exported template,
                    ' so sheets built from that template feed the class in here.
                    studCurrClass = dgviewer(id_cnt, 4)
                Catch exp As Exception
                    studCurrClass = "Default"
                End Try

                'get student's number
                'make new id
                studNo = mySchool_Prefix_for_student_ID & cmbAcademicYear.Text.Substring(2, 2) & studGender.Substring(0, 1) & Now.Second & studLname.Substring(0, 1) & id_cnt
                'make full name
                error_Student_Full_Name = Trim(Trim(Trim(studLname) + " " + Trim(studFname) + " " + Trim(studMname)))

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbStudent(fStudentNo,fLastName,fFirstName,fMiddleName,fOrderOfName,fFullName,feyelenses,fheight,fweight,fleftie,fcomplexion,fscholarship,fbatch,fAllergies,fMobile,fNote,fCityTown,fSuburb,fHouseNo,fGender,fEmail,fPrevClass,fClassAdmittedInto,fUserID,fCreatedDate,fCreatedTime,fDOB,fExitDate,fAdmissionDate,fStatus,fReligion,fPreviousSchool,fMaternal,fPaternal,fGuardian,fAcademicStatus,fPhysicalStatus,fBloodGroup,fSickler,fSpecialDiet,fLikes,fDislikes,fHobies,fPersonality,fNationality,fRegion,fDistrict,fSiblings,fPayForBus,fPayForFeeding,fPayForOnlyBooks,fAcademicYearAdmitted,fAcademicYearTermAdmitted)" + _
                "VALUES(? , ? , ? , ? , 'LFM' , ? , 'No' , '1.1' , '25' , 'No' , 'Fair' , '' , '' , '' , '' , '' , '' , '' , '' , ? , 'student@school.example' , '' , ? , ? ,  ? ,  ? ,  ? ,  ? ,  ? , 'Registered' , 'Christian' , '' , '' , '' , '' , 'Good' , '' , '' , 'No' , 'None' , '' , '' , '' , '' , 'Ghanaian' , '' , '' , '0' , 'Yes' , 'Yes' , 'No' , ? , ?)"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("@StudentNo", studNo)
                    .AddWithValue("@LastName", Trim(studLname))
                    .AddWithValue("@FirstName", Trim(studFname))
                    .AddWithValue("@MiddleName", Trim(studMname))
                    .AddWithValue("@FullName", error_Student_Full_Name)
                    .AddWithValue("@Gender", Trim(studGender))
                    ' The stored class is grid column 4 trimmed, or the fallback when it cannot be read.
                    .AddWithValue("@Class", Trim(studCurrClass))
                    .AddWithValue("@UserID", fappuserid)
                    .AddWithValue("@CreatedDate", CStr(Now))
                    .AddWithValue("@CreatedTime", CStr(Now))
                    .AddWithValue("@DOB", CStr(Now))
                    .AddWithValue("@ExitDate", CStr(Now))
                    .AddWithValue("@AdmissionDate", CStr(Now))
                    .AddWithValue("@AcademicYear", Trim(cmbAcademicYear.Text))
                    .AddWithValue("@Term", Trim(cmbTerm.Text))
                End With
                v11DataAdapter.InsertCommand.ExecuteNonQuery()

            Next
            v11Connection.Close()
            MsgBox("Imported Students successfully registered.", MsgBoxStyle.Information, "Imported Students")
        Catch ex As Exception
            ' The name shown is that of the row being saved when the error occurred; rows before
            ' it are already stored.
            MsgBox(ex.Message & vbNewLine & vbNewLine & error_Student_Full_Name & vbNewLine & "Try again please.", MsgBoxStyle.Exclamation, "Save Imported Students")
        Finally
            v11Connection.Close()
        End Try

    End Sub

End Class
