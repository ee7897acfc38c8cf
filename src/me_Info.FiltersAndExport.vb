' Drives the filter and export side of the information form: a tree of categories maps to tables,
' the chosen one is kept in the shared lov_type and lov_Table, and each filter change calls
' cmdFind_Click to search again. The sponsor and term lookups overwrite lov_type and lov_Table to
' open me_LOV, read back lov_ID and lov_Name, then call SetCategory to restore the tree's
' category. A chosen term code is stored in lov_TermCode and expanded into its term, class and
' academic year. The grid's rows can be written to an Excel workbook through Office interop.
Imports Microsoft.Office
Imports Microsoft.Office.Core
Imports System.Data.OleDb
Partial Public Class me_Info
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking the box lets the user type an academic year and term directly, clearing the related
    ''' boxes and disabling the term-code lookup; unchecking hands control back to the term code.
    ''' </summary>
    Private Sub chkAYE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAYE.CheckedChanged
        If chkAYE.Checked = True Then
            cmbAcademicYear.Enabled = True
            cmbTerm.Enabled = True
            cmbTerm.Text = ""
            lblCoordinator.Text = "..."
            cmbClass.Text = ""
            dateStartTerm.Text = GetCurrentServerDateTime()
            cmbAcademicYear.Text = ""
            cmbTermCode.Enabled = False
            cmdLookupTerm.Enabled = False
        Else
            cmbTermCode.Enabled = True
            cmdLookupTerm.Enabled = True
            cmbAcademicYear.Enabled = False
            cmbTerm.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both parameters are positional, so OleDb binds cmbTerm.Text to the first ? and
        ' cmbAcademicYear.Text to the second; the AddWithValue calls must follow that order.
        v11DataAdapter.SelectCommand.CommandText = "Select tbEnrolledStudent.* FROM tbEnrolledStudent INNER JOIN (tbClass INNER JOIN tbTerm ON tbClass.fClassCode = tbTerm.fClassCode) ON tbEnrolledStudent.fTermCode = tbTerm.fTermCode where tbTerm.fTerm=? and fClass.fAcademicYear=?"
        ' Clearing first keeps repeated runs from piling up parameters on the shared adapter.
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("fTerm", cmbTerm.Text)
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("fAcademicYear", cmbAcademicYear.Text)
        Dim mySrcDataset As New DataSet()
        v11DataAdapter.Fill(mySrcDataset, "tbEnrolledStudent")
        Dim mySrcTable As DataTable = mySrcDataset.Tables(0)
        dgviewer.SetDataBinding(mySrcDataset, lov_Table)
    End Sub

    Private Sub cmdLookupMaternal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupMaternal.Click
        ' The sponsor label picks which parent table the lookup lists; any other text, such as
        ' "Sponsor", stops here with a prompt.
        If lblSponsor.Text = "Mother" Then
            lov_type = "Maternal"
            lov_Table = "tbMother"
        ElseIf lblSponsor.Text = "Father" Then
            lov_type = "Paternal"
            lov_Table = "tbFather"
        ElseIf lblSponsor.Text = "Guardian" Then
            lov_type = "Guardian"
            lov_Table = "tbGuardian"
        Else
            MsgBox("Click on the Sponsor label to select sponsor and try again.", MsgBoxStyle.Exclamation, "Select Sponsor")
            Exit Sub
        End If

        ' lov_type and lov_Table are set before the dialog opens; a cancelled dialog returns
        ' without touching the text boxes or restoring the category.
        Dim myfrm1 As New me_LOV
        If myfrm1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Whichever sponsor was chosen, the picked name and ID land in txtMaternal and
        ' txtMotherID.
        txtMaternal.Text = lov_Name
        txtMotherID.Text = lov_ID
        ' Puts lov_type and lov_Table back to the tree's category now that the lookup is done with
        ' them.
        SetCategory()
    End Sub


    Private Sub lblSponsor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSponsor.Click
        ' The previous pick belongs to the old sponsor's table, so it is cleared before the label
        ' changes.
        txtMaternal.Text = ""
        txtMotherID.Text = ""

        ' Each click steps Guardian to Father to Mother to Sponsor, and any other text, Sponsor
        ' included, back to Guardian.
        If lblSponsor.Text = "Guardian" Then
            lblSponsor.Text = "Father"
        ElseIf lblSponsor.Text = "Mother" Then
            lblSponsor.Text = "Sponsor"
        ElseIf lblSponsor.Text = "Father" Then
            lblSponsor.Text = "Mother"
        Else
            lblSponsor.Text = "Guardian"
        End If
    End Sub

    Private Sub dgviewer_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles dgviewer.Navigate

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtMotherID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMotherID.TextChanged

    End Sub

    ' The table each category of myTreeView reads. The group nodes (General, Options, Sponsor,
    ' Student, Student Result) have none.
    Private Shared ReadOnly infoTables As New Dictionary(Of String, String) From {
        {"School", "tbSchool"}, {"Class", "tbClass"}, {"Term", "tbTerm"}, {"User", "tbApplicationUsers"},
        {"User Group", "tbApplicationUserGroups"}, {"Employee", "tbEmployee"}, {"Registration", "tbStudent"},
        {"Enrollment", "tbEnrolledStudent"}, {"Terminal Result", "tbTermResults"}, {"Student Fees", "tbStudentFees"},
        {"Aggregate Scheme", "tbAggregateScheme"}, {"Email Message", "tbEmailMessage"}, {"Email Subject", "tbEmailSubject"},
        {"Saved Emails", "tbSavedEmails"}, {"School Type", "tbSchoolType"}, {"Marks Exchange", "tbMarksExchange"},
        {"Grade Scheme", "tbGradeScheme"}, {"Applicant Notice", "tbApplicantNotice"}, {"Academic Status", "tbAcademicStatus"},
        {"Allergies", "tbAllergies"}, {"Blood Group", "tbBloodGroup"}, {"Physical Status", "tbPhysicalStatus"},
        {"Special Diet", "tbSpecialDiet"}, {"Suburb", "tbSuburb"}, {"Personality", "tbPersonality"}, {"Religion", "tbReligion"},
        {"City or Town", "tbCityTown"}, {"District", "tbDistrict"}, {"Nationality", "tbNationality"}, {"Business", "tbBusiness"},
        {"Marital Status", "tbMaritalStatus"}, {"Profession", "tbProfession"}, {"Board Type", "tbBoardType"},
        {"Wall Colour", "tbWallColour"}, {"Floor Type", "tbFloorType"}, {"Marker Type", "tbMarkerType"},
        {"Class Name", "tbClassName"}, {"Subject", "tbSubject"}, {"Fee Names", "tbFeeName"}, {"Fees", "tbTermFees"},
        {"Guardian", "tbGuardian"}, {"Paternal", "tbFather"}, {"Maternal", "tbMother"}, {"Subject Interest", "tbSubjectInterest"},
        {"Student Conduct", "tbStudentConduct"}, {"Student Attitude", "tbStudentAttitude"}, {"Remarks", "tbRemarks"},
        {"Salary Item", "tbSalaryItem"}, {"Employee Type", "tbEmployeeType"}, {"Quick Settings", "tbOFFICE"},
        {"Accounts", "tbBaseAccount"}, {"Sub Accounts", "tbAccount"}, {"Transactions", "tbTransaction"},
        {"Payroll", "tbPayroll"}, {"Activity Log", "tbLog"}}

    Private Sub me_Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connections open against the same appServer string.
        v11Connection.ConnectionString = appServer
        LovConnection.ConnectionString = appServer
        ' Mono's DataGrid throws when it loses the focus with no data source, so it starts bound to
        ' the empty data set.
        dgviewer.SetDataBinding(v11DataSet, "")
        ' The date ranges start wide open, up to the end of today, so that a first search lists
        ' every record; the user narrows them from there.
        dateFrom.Value = dateFrom.MinDate
        dateAFrom.Value = dateAFrom.MinDate
        ' Tomorrow's midnight less one second is 23:59:59 today, so records stamped at any time
        ' today still fall inside the range.
        dateTo.Value = GetCurrentServerDateTime().Value.Date.AddDays(1).AddSeconds(-1)
        ' The second range shares the same upper bound.
        dateATo.Value = dateTo.Value
    End Sub

    ''' <summary>
    ''' Sets lov_type and lov_Table, which Find reads, to the chosen node's category; the lookups
    ''' call it after their dialog, which borrows them.
    ''' </summary>
    Private Sub SetCategory()
        ' With no node selected, lov_type and lov_Table keep whatever they last held.
        If myTreeView.SelectedNode Is Nothing Then Exit Sub
        lov_type = myTreeView.SelectedNode.Text
        lov_Table = ""
        ' A group node is not a key, so TryGetValue returns False and sets lov_Table to Nothing;
        ' lov_type still holds the node's text.
        infoTables.TryGetValue(lov_type, lov_Table)
    End Sub

    ''' <summary>
    ''' Choosing a category offers the search and Find, and the filters only that category reads:
    ''' the student status for Registration, the aggregate and position for Terminal Result.
    ''' </summary>
    Private Sub myTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.EventArgs) Handles myTreeView.AfterSelect
        SetCategory()
        ' Only mapped categories enable the search; picking a group node disables the box and
        ' hides Find.
        Dim chosen As Boolean = infoTables.ContainsKey(lov_type)
        lblTableType.Text = lov_type
        txtSearch.Enabled = chosen
        txtSearch.ReadOnly = Not chosen
        cmdFind.Visible = chosen
        ' The status radios appear only for Registration, and the aggregate and position filters
        ' only for Terminal Result.
        rdRegistered.Visible = (lov_type = "Registration")
        rdAllStudents.Visible = rdRegistered.Visible
        rdLeftSchool.Visible = rdRegistered.Visible
        lblAggregate.Visible = (lov_type = "Terminal Result")
        cmbAggregate.Visible = lblAggregate.Visible
        lblPosition.Visible = lblAggregate.Visible
        cmbPosition.Visible = lblAggregate.Visible
    End Sub

    ''' <summary>A changed filter or search text runs Find again once a category is chosen.</summary>
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged, cmbAggregate.SelectedIndexChanged, cmbPosition.SelectedIndexChanged, rdRegistered.Click
        ' txtSearch is enabled only while a mapped category is selected, so filter changes made on
        ' a group node run nothing.
        If txtSearch.Enabled Then cmdFind_Click(sender, e)
    End Sub

    ''' <summary>
    ''' rdRegistered reaches the search through its Click event instead, so only the other two
    ''' radios' changes arrive here.
    ''' </summary>
    Private Sub rdAllStudents_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAllStudents.CheckedChanged, rdLeftSchool.CheckedChanged
        ' The radio losing its check raises this too; only the one checked runs Find.
        If CType(sender, RadioButton).Checked Then txtSearch_TextChanged(sender, e)
    End Sub

    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        ' The term lookup clears lov_add and points lov_type and lov_Table at the term table
        ' before opening me_LOV.
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim mLov As New me_LOV
        Dim picked As Boolean = (mLov.ShowDialog() = DialogResult.OK)
        ' SetCategory runs before the result is checked, so a cancelled lookup also restores the
        ' tree's category.
        SetCategory()
        If Not picked Then Exit Sub
        ' The code is added to the list only once, then shown as the box's text.
        If cmbTermCode.Items.Contains(lov_ID) = False Then cmbTermCode.Items.Add(lov_ID)
        cmbTermCode.Text = lov_ID
    End Sub

    ''' <summary>
    ''' The chosen term code is what Enrollment and Terminal Result search. Its term, and its
    ''' class's name and academic year, fill the boxes Enrollment matches, as enrollment stored them.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        ' lov_TermCode takes the box text before the query, so it is set even if the lookup below
        ' fails.
        lov_TermCode = cmbTermCode.Text
        Try
            Using conn As New OleDbConnection(appServer)
                ' The LEFT JOIN keeps a term whose class code has no class row; its class and year
                ' come back as DBNull, which Convert.ToString turns into "".
                Dim adapter As New OleDbDataAdapter("SELECT tbTerm.fTerm, tbClass.fClass, tbClass.fAcademicYear FROM tbTerm LEFT JOIN tbClass ON tbTerm.fClassCode = tbClass.fClassCode WHERE tbTerm.fTermCode = ?", conn)
                ' OleDb ignores the parameter name and binds by position to the single ?.
                adapter.SelectCommand.Parameters.AddWithValue("?", cmbTermCode.Text)
                Dim term As New DataTable
                adapter.Fill(term)
                ' An unknown code yields a blank row, so the three boxes are cleared rather than
                ' left showing the previous term.
                If term.Rows.Count = 0 Then term.Rows.Add("", "", "")
                cmbTerm.Text = Convert.ToString(term.Rows(0).Item(0))
                cmbClass.Text = Convert.ToString(term.Rows(0).Item(1))
                cmbAcademicYear.Text = Convert.ToString(term.Rows(0).Item(2))
            End Using
        Catch ex As Exception
            ' A failed query shows its message but does not stop the search below.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Term Code")
        End Try
        ' The search reruns with the new term code whether or not the lookup succeeded.
        txtSearch_TextChanged(sender, e)
    End Sub

    ''' <summary>Shows the text of the grid's selected cell.</summary>
    Private Sub dgviewer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgviewer.Click, lblSelectedCellText.Click
        ' An empty grid has no current cell to read, so the label is left unchanged.
        If dgviewerRows > 0 Then lblSelectedCellText.Text = "Selected Cell :: " & Convert.ToString(dgviewer.Item(dgviewer.CurrentCell))
    End Sub

    ''' <summary>
    ''' Writes the grid's rows under the headers of the last Find to a workbook in My Documents,
    ''' and opens it.
    ''' </summary>
    Private Sub cmdExportToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportToExcel.Click
        Dim excelX As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' The attempt is logged before the empty check, so an export refused for lack of rows
            ' is still recorded.
            LogUserActivityInMonitor("Exports " & lov_type & " data to excel")
            If dgviewerRows = 0 Then
                MsgBox("There is no data to export into Microsoft Excel!", MsgBoxStyle.Exclamation, "Export")
                Exit Sub
            End If

            ' Starts a separate Excel instance, which stays hidden until the save succeeds.
            excelX = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim mWorkBooks As Microsoft.Office.Interop.Excel.Workbook = excelX.Workbooks.Add
            Dim mWorkSheets As Microsoft.Office.Interop.Excel.Worksheet = mWorkBooks.ActiveSheet
            ' Row 1 holds the headers and data starts at row 2: grid cell (0, 0) goes to Excel
            ' cell (2, 1), which is A2, and 3 rows by 2 columns fill A1:B4.
            For column As Integer = 0 To dgviewerColumns - 1
                excelX.Cells(1, column + 1) = ColumnHeader(column)
                For row As Integer = 0 To dgviewerRows - 1
                    excelX.Cells(row + 2, column + 1) = dgviewer.Item(row, column)
                Next
            Next
            mWorkSheets.Columns.AutoFit()

            ' The name joins the category with the hour and minute, unpadded; at 14:07 an
            ' Enrollment export is saved as Enrollment-147.xls, and a second export in the same
            ' minute reuses that name.
            Dim FileName As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, lov_type & "-" & Now.Hour.ToString() & Now.Minute.ToString() & ".xls")
            ' Deleting the old file lets SaveAs write the name without meeting an existing
            ' workbook.
            If System.IO.File.Exists(FileName) Then System.IO.File.Delete(FileName)
            mWorkBooks.SaveAs(FileName)
            excelX.Workbooks.Open(FileName)
            ' Once visible, the instance belongs to the user and is no longer closed on error.
            excelX.Visible = True
            MsgBox("Exported and saved to : " & FileName, MsgBoxStyle.Information, "Export")
        Catch ex As Exception
            ' An instance never shown is quit here so it does not linger hidden; alerts are turned
            ' off first so Quit does not stop to ask about the unsaved workbook.
            If excelX IsNot Nothing AndAlso Not excelX.Visible Then
                excelX.DisplayAlerts = False
                excelX.Quit()
            End If
            MsgBox(ex.Message & "The office suite on your system might not be supported.", MsgBoxStyle.Exclamation, "Not supported")
        End Try
    End Sub
End Class
