' Runs a filtered search over whichever record list is selected in the tree view and shows the
' result in the dgviewer grid, once the user passes the report privilege check. The selected
' node's caption picks one branch of a long If/ElseIf chain. Each branch writes Jet SQL into
' v11DataAdapter's SelectCommand and sets the column count Col; most branches also size the shared
' ColumnHeader array and dgviewerColumns to match the SELECT's alias order. The table name comes
' from lov_Table, and the search box, date pickers and combo boxes are concatenated into the WHERE
' clause. After the chain, the adapter fills a fresh DataSet, the grid is bound to it, and the row
' count goes to dgviewerRows and a status label.
Imports System.Data.OleDb


Partial Public Class me_Info

    ''' <summary>
    ''' Click handler for the Find button and the only method shown. Besides filling the grid, it
    ''' writes the shared fields ColumnHeader, dgviewerColumns, dgviewerRows and lov_TermCode. It
    ''' also leaves v11DataAdapter holding the last command text after it returns. Any exception
    ''' raised inside the Try, including one from the Fill, ends in a message box and does not
    ''' propagate.
    ''' </summary>
    Private Sub cmdFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFind.Click
        ' The activity is logged before the privilege check, so a refused attempt is still
        ' recorded. The entry is lov_type followed by " Search", so with lov_type "Class" it reads
        ' "Class Search".
        LogUserActivityInMonitor(lov_type & " Search")
        ' Only the exact string "Yes" in f_report lets the search go on. Any other value,
        ' including an empty one, shows the warning and returns before the grid, the labels or the
        ' shared arrays are touched.
        If f_report <> "Yes" Then
            MsgBox("You have no report privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Not allowed")
            Exit Sub
        End If


        ' Default layout of five columns. Branches that change neither Col nor ColumnHeader keep
        ' these five titles, and the titles follow the alias order fNo, fName, fNote, fUserID,
        ' fCreatedDate used by the plain lookup lists.
        Dim Col As Integer = 5
        ' ReDim without Preserve drops any titles left from the previous search. ColumnHeader(Col
        ' - 1) gives indices 0 to 4, five slots, and every later ReDim in the chain follows the
        ' same Col - 1 rule.
        ReDim ColumnHeader(Col - 1)
        ColumnHeader(0) = "ID"
        ColumnHeader(1) = "Name"
        ColumnHeader(2) = "Note"
        ColumnHeader(3) = "User ID"
        ColumnHeader(4) = "Date"
        ' dgviewerColumns gets the same count as Col. Most branches that change Col assign it
        ' again straight after, so for those branches the two stay equal.
        dgviewerColumns = Col

        Dim myTable As String
        Dim num_rows As Integer
        Dim u As DataSet
        Dim c As DataTable
        Try
            ' The caption of the selected tree node must equal one of the literal strings below
            ' exactly, such as "User Group" with its space; an unmatched caption reaches the final
            ' Else. If no node is selected, SelectedNode is Nothing, reading Text throws, and the
            ' Catch shows the message.
            myTable = myTreeView.SelectedNode.Text
            ' lov_TermCode is used in this method only by the Terminal Result and Enrollment
            ' queries, each time as a partial match. An empty combo gives like '%%', which places
            ' no restriction beyond excluding Null term codes.
            lov_TermCode = cmbTermCode.Text
            ' The form-level v11DataSet is emptied on every search that gets this far. The results
            ' themselves are filled below into the local DataSet u, not into v11DataSet.
            v11DataSet.Clear()
            If myTable = "School" Then
                Col = 10
                dgviewerColumns = Col

                ' Name-only search with no date window, unlike Class or Term. The search text is
                ' trimmed, each apostrophe is doubled so it stays inside the quoted literal, and
                ' the result is wrapped in % wildcards. For example, typing "  st mary's "
                ' produces like '%st mary''s%'. An empty box gives like '%%' and lists every
                ' school with a non-null name.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fSchoolNumber as [School #], fSchoolName as [School Name],fSchoolTypeNumber as [Type],fLocation as [Location],fPostalAddress as [Postal],fContactName as [Contact Person],fTelephone as [Telephone], fEmail as [Email],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fSchoolName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fSchoolName"
                ' Ten slots, one per alias in the SELECT, from School No through Date in the same
                ' order.
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "School No"
                ColumnHeader(1) = "School Name"
                ColumnHeader(2) = "School Type"
                ColumnHeader(3) = "Location"
                ColumnHeader(4) = "Postal Address"
                ColumnHeader(5) = "Contact Person"
                ColumnHeader(6) = "Telephone"
                ColumnHeader(7) = "Email"
                ColumnHeader(8) = "User ID"
                ColumnHeader(9) = "Date"
            ElseIf myTable = "Class" Then
                Col = 9
                dgviewerColumns = Col

                ' Adds an inclusive created-date window. The two DateTimePicker values are
                ' concatenated as text between # marks, which Jet SQL reads as date literals, and
                ' both ends use >= and <=. The name search runs on fClassName, but rows are sorted
                ' by fClass.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode as [Class Code],fClass as [Class], fClassName as [Class Name], fAcademicYear as [Academic Year], fClassEmail as [Email],fClassMaster as [Coordinator],fClassTelephone as [Telephone],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE fClassName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#   order by fClass"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Class Code"
                ColumnHeader(1) = "Class"
                ColumnHeader(2) = "Class Name"
                ColumnHeader(3) = "Academic Year"
                ColumnHeader(4) = "Class Email"
                ColumnHeader(5) = "Class Master"
                ColumnHeader(6) = "Telephone"
                ColumnHeader(7) = "User ID"
                ColumnHeader(8) = "Date"
            ElseIf myTable = "Term" Then
                Col = 10
                dgviewerColumns = Col
                ' Same date-window pattern as Class. The name filter and the sort both use
                ' fTermName, and the ten aliases run from term code through the three term dates
                ' and subject count to the creator columns.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode as [Term Code],fTerm as [Term], fTermName as [Term Name], fClassCode as [Class Code],fStartDate as [Begins],fMidTermDate as [Mid-Term],fEndDate as [Ends],fNoSubjects as [Subjects],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE fTermName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#   order by fTermName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Term Code"
                ColumnHeader(1) = "Term"
                ColumnHeader(2) = "Term Name"
                ColumnHeader(3) = "Class Code"
                ColumnHeader(4) = "Start Date"
                ColumnHeader(5) = "Mid-Term Date"
                ColumnHeader(6) = "End Date"
                ColumnHeader(7) = "No of Subjects"
                ColumnHeader(8) = "User ID"
                ColumnHeader(9) = "Date"
            ElseIf myTable = "User" Then
                Col = 9
                dgviewerColumns = Col
                ' No date window. Rows sort by user name and then by fuserid. The first column
                ' comes from fappuserid and the eighth from fUserID, and the headers below title
                ' both of them "User ID".
                v11DataAdapter.SelectCommand.CommandText = "SELECT fappuserid as [User ID], fappusername as [User Name],fappusergroup as [User Group],ffreeze as [Freeze?],fpassexpires as [Expired],f_login_notice as [Notify User], fEmail as [Email],fUserID as [User],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fappusername like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fappusername,fuserid"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "User ID"
                ColumnHeader(1) = "User Name"
                ColumnHeader(2) = "User Group"
                ColumnHeader(3) = "Account Frozen"
                ColumnHeader(4) = "Password Expires"
                ColumnHeader(5) = "Display User Details after Login"
                ColumnHeader(6) = "Email"
                ColumnHeader(7) = "User ID"
                ColumnHeader(8) = "Date"
            ElseIf myTable = "User Group" Then
                Col = 10
                dgviewerColumns = Col

                ' This SELECT returns the group name, note, fUserID and fCreatedDate, followed by
                ' twenty f_ columns, twenty-four columns in all. No titles are written here; Col
                ' and dgviewerColumns are 10, and Col feeds only the width calculation after the
                ' chain.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fusergroup as [Group Name], fdesc as [Note],fUserID as [User ID],fCreatedDate as [Date], f_view_stud_info as [View Student],f_manage_stud_info as [Manage Student], f_view_stud_hist as [Student History], f_view_enroll as [View Enroll],f_enroll as [Enroll],f_disenroll as [Disenroll],f_view_assess as [View Assessment],f_manage_assess as [Manage Assessment],f_cipher_assess as [Cipher],f_report as [Report],f_manage_school as [Manage School],f_select_school as [Select School],f_manage_class as [Class],f_manage_term as [Term],f_gen_option as [General Option],f_aggregate as [Aggregate],f_grading as [Grading],f_subject as [Subject],f_users as [User],f_user_groups as [User Group]   FROM " & lov_Table & " WHERE fusergroup like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fusergroup,fUserID"

                ' Header setup for this branch is left to AllocateUserGroupHeader. It is called
                ' after the command text is set and before the Fill runs.
                AllocateUserGroupHeader()
            ElseIf myTable = "Registration" Then
                Col = 10
                dgviewerColumns = Col
                ' Picks one of twelve queries. The radio buttons choose the status filter: all
                ' students, fStatus = 'Registered', or otherwise fStatus = 'Quit School'.
                ' lblSponsor's caption chooses the parent filter. All twelve share the same
                ' ten-column SELECT and the full-name search. They also share two inclusive date
                ' windows: one on fAdmissionDate from dateAFrom/dateATo and one on fcreateddate
                ' from dateFrom/dateTo.
                If rdAllStudents.Checked Then
                    If lblSponsor.Text = "Sponsor" Then
                        ' With the caption "Sponsor", no parent column is tested. Every student
                        ' matching the name and both date windows is listed.
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Mother" Then
                        ' The text in txtMotherID must equal fMaternal exactly. Apostrophes are
                        ' doubled, but there is no trimming and no wildcard. The Father and
                        ' Guardian variants compare the same text box against fPaternal and
                        ' fGuardian instead.
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fMaternal='" & Replace(txtMotherID.Text, "'", "''") & "' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Father" Then
                        ' Same conditions as the Mother query, with the txtMotherID text tested
                        ' against fPaternal.
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fPaternal='" & Replace(txtMotherID.Text, "'", "''") & "' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Guardian" Then
                        ' Same conditions again, with the txtMotherID text tested against
                        ' fGuardian.
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fGuardian='" & Replace(txtMotherID.Text, "'", "''") & "' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    End If
                ElseIf rdRegistered.Checked Then
                    If lblSponsor.Text = "Sponsor" Then
                        ' The Registered variants add fStatus = 'Registered' to the same name,
                        ' parent and date conditions as the all-students queries above.
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  AND  fStatus = 'Registered' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Mother" Then
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fMaternal='" & Replace(txtMotherID.Text, "'", "''") & "' AND  fStatus = 'Registered'  and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Father" Then
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fPaternal='" & Replace(txtMotherID.Text, "'", "''") & "' AND  fStatus = 'Registered'  and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Guardian" Then
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fGuardian='" & Replace(txtMotherID.Text, "'", "''") & "' AND  fStatus = 'Registered'  and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    End If
                Else
                    If lblSponsor.Text = "Sponsor" Then
                        ' Reached when neither radio button above is checked. These four variants
                        ' keep only rows whose fStatus is 'Quit School'.
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  AND fStatus = 'Quit School' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Mother" Then
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fMaternal='" & Replace(txtMotherID.Text, "'", "''") & "' AND fStatus = 'Quit School'  and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Father" Then
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fPaternal='" & Replace(txtMotherID.Text, "'", "''") & "' AND fStatus = 'Quit School'  and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    ElseIf lblSponsor.Text = "Guardian" Then
                        v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student ID#], fFullName as [Full Name],fLastName as [Last Name],fFirstName as [First Name],fGender as [Gender],fAcademicYearAdmitted as [Year Admitted],fAcademicYearTermAdmitted as [Term Admitted],fAdmissionDate as [Admission Date],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fFullName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fAdmissionDate >= #" & dateAFrom.Value & "# and fAdmissionDate <= #" & dateATo.Value & "#  and fGuardian='" & Replace(txtMotherID.Text, "'", "''") & "' AND fStatus = 'Quit School'  and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#    order by fFullName"
                    End If
                End If
                ' The ten titles are set once, after all twelve queries, because every query
                ' returns the same aliases in the same order.
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Student No"
                ColumnHeader(1) = "Full Name"
                ColumnHeader(2) = "Last Name"
                ColumnHeader(3) = "First Name"
                ColumnHeader(4) = "Gender"
                ColumnHeader(5) = "Academic Year Admitted"
                ColumnHeader(6) = "Term Admitted"
                ColumnHeader(7) = "Admission Date"
                ColumnHeader(8) = "User ID"
                ColumnHeader(9) = "Date"
            ElseIf myTable = "Terminal Result" Then
                ' Four partial matches are joined with AND: student name, term code from
                ' lov_TermCode, and the aggregate and position combo texts. An empty combo becomes
                ' like '%%' and excludes only Null in that column. The SELECT lists seven leading
                ' columns, then five fields for each of twelve subjects, then fUserID and
                ' fCreatedDate, 69 columns in all. Rows sort by term code, aggregate and student
                ' name.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo as [Student #],fStudentEnrolledNo as [Enrollment #],fStudentName as [Student Full Name],fTermCode as [Term Code],fAggregate as [Aggregate],fPosition as [Class Position], fPromoted as [Promoted?],fS1_Name as [1st - Subject],fS1_Total as [1st - Marks],fS1_Grade as [1st - Grade],fS1_Remark as [1st - Remark], fS1_Position as [1st - Position],fS2_Name as [2nd - Subject],fS2_Total as [2nd - Marks],fS2_Grade as [2nd - Grade],fS2_Remark as [2nd - Remark], fS2_Position as [2nd - Position],fS3_Name as [3rd - Subject],fS3_Total as [3rd - Marks],fS3_Grade as [3rd - Grade],fS3_Remark as [3rd - Remark], fS3_Position as [3rd - Position],fS4_Name as [4th - Subject],fS4_Total as [4th - Marks],fS4_Grade as [4th - Grade],fS4_Remark as [4th - Remark], fS4_Position as [4th - Position],fS5_Name as [5th - Subject],fS5_Total as [5th - Marks],fS5_Grade as [5th - Grade],fS5_Remark as [5th - Remark], fS5_Position as [5th - Position],fS6_Name as [6th - Subject],fS6_Total as [6th - Marks],fS6_Grade as [6th - Grade],fS6_Remark as [6th - Remark], fS6_Position as [6th - Position],fS7_Name as [7th - Subject],fS7_Total as [7th - Marks],fS7_Grade as [7th - Grade],fS7_Remark as [7th - Remark], fS7_Position as [7th - Position],fS8_Name as [8th - Subject],fS8_Total as [8th - Marks],fS8_Grade as [8th - Grade],fS8_Remark as [8th - Remark], fS8_Position as [8th - Position],fS9_Name as [9th - Subject],fS9_Total as [9th - Marks],fS9_Grade as [9th - Grade],fS9_Remark as [9th - Remark], fS9_Position as [9th - Position],fS10_Name as [10th - Subject],fS10_Total as [10th - Marks],fS10_Grade as [10th - Grade],fS10_Remark as [10th - Remark], fS10_Position as [10th - Position],fS11_Name as [11th - Subject],fS11_Total as [11th - Marks],fS11_Grade as [11th - Grade],fS11_Remark as [11th - Remark], fS11_Position as [11th - Position],fS12_Name as [12th - Subject],fS12_Total as [12th - Marks],fS12_Grade as [12th - Grade],fS12_Remark as [12th - Remark], fS12_Position as [12th - Position],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fStudentName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' AND fTermCode like '%" & Replace(lov_TermCode, "'", "''") & "%' AND  fAggregate like '%" & Replace(cmbAggregate.Text, "'", "''") & "%' AND fPosition like '%" & Replace(cmbPosition.Text, "'", "''") & "%'  order by fTermCode,fAggregate,fStudentName"
                ' Col = 7 is set after the command text and feeds only the width division below.
                ' This branch writes no ColumnHeader titles. AllocateFieldsinExcel runs before the
                ' Fill, so the command text is set but no rows have been loaded yet.
                Col = 7
                AllocateFieldsinExcel()
            ElseIf myTable = "Enrollment" Then
                Col = 9
                dgviewerColumns = Col

                ' Term and academic year are exact matches on the combo text, so an empty combo
                ' matches only rows whose column holds an empty string. Class and term code are
                ' partial % matches, so an empty class combo restricts nothing beyond Null. Rows
                ' group by class, then term, then student name.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode as [Term Code],fStudentEnrolledNo as [Enrollment #],fStudentNo as [Student ID#], fStudentName as [Full Name],fAcademicYear as [Academic Year],fClass as [Class],fTerm as [Term],fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fStudentName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' AND fTerm ='" & Replace(cmbTerm.Text, "'", "''") & "' and fAcademicYear = '" & Replace(cmbAcademicYear.Text, "'", "''") & "' and fclass like '%" & Replace(cmbClass.Text, "'", "''") & "%' and  fTermCode like '%" & Replace(lov_TermCode, "'", "''") & "%' order by fClass,fTerm,fStudentName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Term Code"
                ColumnHeader(1) = "Enrollment No"
                ColumnHeader(2) = "Student No"
                ColumnHeader(3) = "Full Name"
                ColumnHeader(4) = "Academic Year"
                ColumnHeader(5) = "Class"
                ColumnHeader(6) = "Term"
                ColumnHeader(7) = "User ID"
                ColumnHeader(8) = "Date"

            ElseIf myTable = "Academic Status" Then
                ' This and the other plain lookup branches keep Col = 5, dgviewerColumns = 5 and
                ' the default titles ID, Name, Note, User ID, Date. These line up with fNo, fName,
                ' fNote, fUserID and fCreatedDate. Ties on the name are broken by fuserid.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Aggregate Scheme" Then
                ' Col is still 5 from the top, so the ReDim below again makes five slots and only
                ' the titles change to fit these aliases. Results sort on fNote, which this query
                ' shows as [Aggregate].
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Remark], fNote as [Aggregate], fMin as [Min Mark], fMax as [Max Mark] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fNote"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "ID"
                ColumnHeader(1) = "Remark"
                ColumnHeader(2) = "Aggregate"
                ColumnHeader(3) = "Minimum Score"
                ColumnHeader(4) = "Maximum Score"
            ElseIf myTable = "Blood Group" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Board Type" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Business" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "District" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Email Message" Then
                ' The column order differs from the plain lookups: the message text comes first
                ' and fNo last. The five titles are rewritten in that order while Col stays 5.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fName as [Message],fNote as [Note],fUserID as [User ID],fCreatedDate as [Date], fNo as [ID#] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Message"
                ColumnHeader(1) = "Note"
                ColumnHeader(2) = "User ID"
                ColumnHeader(3) = "Date"
                ColumnHeader(4) = "ID"

            ElseIf myTable = "Email Subject" Then
                ' Same layout as Email Message, except the first column is titled Subject.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fName as [Subject],fNote as [Note],fUserID as [User ID],fCreatedDate as [Date], fNo as [ID#] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Subject"
                ColumnHeader(1) = "Note"
                ColumnHeader(2) = "User ID"
                ColumnHeader(3) = "Date"
                ColumnHeader(4) = "ID"
            ElseIf myTable = "Floor Type" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Grade Scheme" Then
                ' Sorted by fNo rather than by name. The titles are rewritten for these five
                ' aliases while Col stays 5.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Grade Name], fNote as [Remark], fMin as [Min Mark], fMax as [Max Mark] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fNo"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "ID"
                ColumnHeader(1) = "Grade Name"
                ColumnHeader(2) = "Remark"
                ColumnHeader(3) = "Minimum Score"
                ColumnHeader(4) = "Maximum Score"
            ElseIf myTable = "Guardian" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Marital Status" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Salary Item" Then
                Col = 7
                dgviewerColumns = Col


                ' Seven columns with no ID column. Ties on the item name fall back to fuserid.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fName as [Salary Item], fEffect as [Effect],fValue as [Value], fType as [Type],fPrincipalDet as [Principal], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Salary Item"
                ColumnHeader(1) = "Effect"
                ColumnHeader(2) = "Value"
                ColumnHeader(3) = "Type"
                ColumnHeader(4) = "Principal"
                ColumnHeader(5) = "User ID"
                ColumnHeader(6) = "Date"
            ElseIf myTable = "Employee Type" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Employee" Then
                Col = 10
                dgviewerColumns = Col

                ' Ten columns with no creator or date columns. Both the contact alias and its
                ' title are the raw field name fContact.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fEmpID as [Employee ID],fName as [Employee Name], fLocked as [Locked], fSSNIT as [SSNIT Number],fGender as [Gender],fContact as [fContact],fDateEmployed as [Date Employed],fSubjectArea as [Subject Area or Interest],fSuburb as [Suburb],fEmpType as [Employee Type]  FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Employee ID"
                ColumnHeader(1) = "Employee Name"
                ColumnHeader(2) = "Locked"
                ColumnHeader(3) = "SSNIT Number"
                ColumnHeader(4) = "Gender"
                ColumnHeader(5) = "fContact"
                ColumnHeader(6) = "Date Employed"
                ColumnHeader(7) = "Subject Area or Interest"
                ColumnHeader(8) = "Suburb"
                ColumnHeader(9) = "Employee Type"
            ElseIf myTable = "Payroll" Then
                Col = 7
                dgviewerColumns = Col


                ' The year is compared as a number. Val reads the leading digits of cmbYear's
                ' text, so "12x" becomes 12 and text with no leading digits becomes 0, and the
                ' result is concatenated without quotes. The month is an exact, trimmed text
                ' match. Rows sort by year, month and fEmpID.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID], fMonth as [Month],fYear as [Year], fEmpName as [Employee Name],fEmpType as [Employee Type], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fEmpName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fYear =" & Val(cmbYear.Text) & " and fMonth = '" & Replace(Trim(cmbMonth.Text), "'", "''") & "' order by fYear,fMonth,fEmpID"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "ID"
                ColumnHeader(1) = "Month"
                ColumnHeader(2) = "Year"
                ColumnHeader(3) = "Employee Name"
                ColumnHeader(4) = "Employee Type"
                ColumnHeader(5) = "User ID"
                ColumnHeader(6) = "Date"
            ElseIf myTable = "Marker Type" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Marks Exchange" Then

                Col = 8
                dgviewerColumns = Col

                ' Here the search box is matched against fAcademicYear, not a name. Rows sort by
                ' academic year and then fuserid, and the eight titles below follow the alias
                ' order.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fAcademicYear as [Academic Year], fClassScoreLabel as [1st Label],fClassScoreRate as [1st Proportion], fExamScoreLabel as [2nd Label],fExamScoreRate as [2nd Proportion],  fNote as [Student Ambition], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fAcademicYear like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fAcademicYear,fuserid"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Academic Year"
                ColumnHeader(1) = "Class Score Label"
                ColumnHeader(2) = "Class Percentage Proportion"
                ColumnHeader(3) = "Exams Score Label"
                ColumnHeader(4) = "Exams Percentage Proportion"
                ColumnHeader(5) = "Note"
                ColumnHeader(6) = "User ID"
                ColumnHeader(7) = "Date"
            ElseIf myTable = "Maternal" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Nationality" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Paternal" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Personality" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Allergies" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Class Name" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Applicant Notice" Then
                ' Searches the heading instead of fName. Col and the titles keep the five
                ' defaults, so the heading and body columns appear under the Name and Note titles.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fID as [Notice #], fHeading as [Heading],fBody as [Body], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fHeading like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fHeading,fuserid"
            ElseIf myTable = "City or Town" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Suburb" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Physical Status" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Profession" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Religion" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Remarks" Then
                ' Another reordered five-column layout: remark text, note, ID, then date before
                ' user ID. The titles below follow that order.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fName as [Remarks],fNote as [Note], fNo as [ID#],fCreatedDate as [Date],fUserID as [User ID] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Remarks"
                ColumnHeader(1) = "Note"
                ColumnHeader(2) = "ID"
                ColumnHeader(3) = "Date"
                ColumnHeader(4) = "User ID"
            ElseIf myTable = "Saved Emails" Then
                Col = 8
                dgviewerColumns = Col
                ' The search text is matched against the subject within the inclusive created-date
                ' window. Rows group by fUserID, shown as [Email By], and then by date.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fStatus as [Status], fUserID as [Email By],fTo as [To],fSubject as [Subject],fMessage as [Message],fNote as [Note],fCreatedDate as [Date], fNo as [ID#] FROM " & lov_Table & " WHERE fSubject like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#  order by fUserID, fCreatedDate"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Status"
                ColumnHeader(1) = "Email by"
                ColumnHeader(2) = "To"
                ColumnHeader(3) = "Subject"
                ColumnHeader(4) = "Message"
                ColumnHeader(5) = "Note"
                ColumnHeader(6) = "Date"
                ColumnHeader(7) = "ID"
            ElseIf myTable = "School Type" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Special Diet" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Student Attitude" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Student Conduct" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Subject" Then
                Col = 3
                dgviewerColumns = Col

                ' The first two aliases are built from lov_type, so with lov_type "Course" the
                ' columns would read [Course ID#] and [Course Name]. The ColumnHeader titles below
                ' stay fixed as Subject ID and Subject Name whatever lov_type holds. Rows sort by
                ' fAggregate.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [" & lov_type & " ID#], fName as [" & lov_type & " Name], fAggregate as [Aggregate?] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fAggregate"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Subject ID"
                ColumnHeader(1) = "Subject Name"
                ColumnHeader(2) = "Aggregate Use"
            ElseIf myTable = "Subject Interest" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Wall Colour" Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Quick Settings" Then
                Col = 6
                dgviewerColumns = Col

                ' The table is fixed as tbOFFICE instead of lov_Table, and there is no WHERE
                ' clause. The search box and date pickers therefore have no effect, and every row
                ' of that table is returned. The Fill below still names the result table after
                ' lov_Table, which is also the member bound to the grid.
                v11DataAdapter.SelectCommand.CommandText = "SELECT f_login_no as [Login Tolerance],floggingstatus as [Monitoring],f_owner as [Owner],f_telephone as [Telephone],f_website as [Website],f_email as [Email] FROM tbOFFICE"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Login Tolerance"
                ColumnHeader(1) = "Monitoring"
                ColumnHeader(2) = "Owner"
                ColumnHeader(3) = "Telephone"
                ColumnHeader(4) = "Website"
                ColumnHeader(5) = "Email"
            ElseIf myTable = "Activity Log" Then
                ' Filters on fdate rather than fcreateddate, with the same inclusive # date
                ' window. Col stays 5 and the titles are rewritten for the log columns.
                v11DataAdapter.SelectCommand.CommandText = "SELECT flogid as [Log ID#], factivity as [Activity],frecordid as [Item ID], fuserid as [Recorded by], fdate as [Date] FROM " & lov_Table & " WHERE factivity like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fdate >= #" & dateFrom.Value & "# and fdate <= #" & dateTo.Value & "# order by fuserid,flogid"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Log ID"
                ColumnHeader(1) = "Activity"
                ColumnHeader(2) = "Item ID"
                ColumnHeader(3) = "Recorded by"
                ColumnHeader(4) = "Date"


            ElseIf myTable = "Accounts" Then
                Col = 3
                dgviewerColumns = Col

                ' No WHERE and no ORDER BY. All base accounts are listed in whatever order the
                ' provider returns, whatever the search box holds.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fBaseAccountID as [Base Account ID],fBaseAccountName as [Base Account Name], fBaseAccountNote as [Description]  FROM " & lov_Table
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Base Account ID"
                ColumnHeader(1) = "Base Account Name"
                ColumnHeader(2) = "Description"
            ElseIf myTable = "Sub Accounts" Then
                Col = 8
                dgviewerColumns = Col

                ' Eight columns. Name search plus the inclusive created-date window, sorted by
                ' account name.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fAccountID as [Account ID],fBaseAccountID as [Base Account], fAccountName as [Account Name], fAccountWeightID as [Weight],fManage as [Editable],fInvolvesStudents as [Related to Students],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE fAccountName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#   order by fAccountName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Account ID"
                ColumnHeader(1) = "Base Account ID"
                ColumnHeader(2) = "Account Name"
                ColumnHeader(3) = "Weight"
                ColumnHeader(4) = "Editable"
                ColumnHeader(5) = "Related to Students"
                ColumnHeader(6) = "User ID"
                ColumnHeader(7) = "Date"
            ElseIf myTable = "Transactions" Then

                Col = 9
                dgviewerColumns = Col

                ' Here the search text is matched against fPaidBy, shown as [Paid By]. Searching
                ' part of a payer's name returns their transactions inside the date window, sorted
                ' by that column.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fTxnID as [Transaction ID],fAccountID as [Account ID], fAmount as [Amount Paid], fPaidBy as [Paid By],fBaseAccount as [Base Account],fWeightSide  as [Weight],fTransactionType as [Type],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE fPaidBy like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#   order by fPaidBy"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Transaction ID"
                ColumnHeader(1) = "Account ID"
                ColumnHeader(2) = "Amount"
                ColumnHeader(3) = "Paid By"
                ColumnHeader(4) = "Base Account"
                ColumnHeader(5) = "Weight"
                ColumnHeader(6) = "Transaction Type"
                ColumnHeader(7) = "User ID"
                ColumnHeader(8) = "Date"

            ElseIf myTable = "Fee Names" Then
                ' A plain lookup list like those above; it relies on the five default titles and
                ' on Col = 5.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID#], fName as [Name],fNote as [Note], fUserID as [User ID],fCreatedDate as [Date] FROM " & lov_Table & " WHERE fName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' order by fName,fuserid"
            ElseIf myTable = "Fees" Then
                Col = 8
                dgviewerColumns = Col

                ' The search box filters fTermCode, not the fee name. Typing part of a term code
                ' lists every fee whose code contains it within the date window.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fTermFeeID as [Fee ID],fFeeName as [Fee Name],fTermCode as [Term Code], fStudents as [Students], fAddToFees as [Add to Fees],fAmount as [Fee Amount],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE fTermCode like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#   order by fTermCode"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Fee ID"
                ColumnHeader(1) = "Fee Name"
                ColumnHeader(2) = "Term Code"
                ColumnHeader(3) = "Students"
                ColumnHeader(4) = "Add to Fees"
                ColumnHeader(5) = "Fee Amount"
                ColumnHeader(6) = "User ID"
                ColumnHeader(7) = "Date"

            ElseIf myTable = "Student Fees" Then

                Col = 9
                dgviewerColumns = Col

                ' Columns here use the f_ prefix, except fUserID and fCreatedDate, which the date
                ' window and the last two aliases still use. The search matches the student name.
                v11DataAdapter.SelectCommand.CommandText = "SELECT f_ID as [Payment ID],f_StudentName as [Student Name], f_TermCode as [Term Code], f_TxnID as [Reference ID],f_FeeName as [Fee Name],f_RevExp as [Type],f_Amount as [Fee Amount],fUserID as [User ID],fCreatedDate as [Date]  FROM " & lov_Table & " WHERE f_StudentName like '%" & Replace(Trim(txtSearch.Text), "'", "''") & "%' and fcreateddate >= #" & dateFrom.Value & "# and fcreateddate <= #" & dateTo.Value & "#   order by f_StudentName"
                ReDim ColumnHeader(Col - 1)
                ColumnHeader(0) = "Payment ID"
                ColumnHeader(1) = "Student Name"
                ColumnHeader(2) = "Term Code"
                ColumnHeader(3) = "Reference ID"
                ColumnHeader(4) = "Fee Name"
                ColumnHeader(5) = "Transaction Type"
                ColumnHeader(6) = "Fee Paid"
                ColumnHeader(7) = "User ID"
                ColumnHeader(8) = "Date"

            Else
                ' An unrecognised caption returns without touching the grid or the row label. By
                ' then, ColumnHeader and dgviewerColumns have already been reset to the
                ' five-column default and v11DataSet has been cleared.
                Exit Sub
            End If

            ' Runs after the chain, so Col holds the branch's final count. VB's / gives a Double,
            ' which is converted to the Integer width on assignment; a grid 800 pixels wide with
            ' Col = 10 gets 80 per column. Col is never 0 here, because every branch that gets
            ' this far leaves it at 3 or more.
            dgviewer.PreferredColumnWidth = dgviewer.Width / Col
            ' A new DataSet for each search keeps rows from an earlier query out of this result.
            u = New DataSet
            ' Fill executes the SelectCommand built above and loads the rows into a table named
            ' after lov_Table. The adapter opens and closes its connection itself if the
            ' connection is not already open. A SQL error, such as an unknown column, surfaces
            ' here and ends in the Catch.
            v11DataAdapter.Fill(u, lov_Table)
            ' Tables(0) is the table Fill just created, since u started empty and a single SELECT
            ' adds one table.
            c = u.Tables(0)
            ' The data member passed here is the same lov_Table name given to Fill, so the grid
            ' shows the rows just loaded.
            dgviewer.SetDataBinding(u, lov_Table)
            num_rows = c.Rows.Count
            ' The count is stored in the shared field dgviewerRows as well as shown in the label
            ' below.
            dgviewerRows = num_rows
            ' Picks singular or plural wording: 1 gives "1 Record found", 0 gives "No Records
            ' found", and 7 gives "7 Records found". Rows.Count is never negative, so one of the
            ' three cases always applies.
            If num_rows = 1 Then
                lblNoStudent.Text = num_rows & " Record found"
            ElseIf num_rows = 0 Then
                lblNoStudent.Text = "No Records found"
            ElseIf num_rows > 1 Then
                lblNoStudent.Text = num_rows & " Records found"
            End If
            ' Disposed only after the binding, the count and the label have all been done.
            u.Dispose()

        Catch ex As Exception
            ' Any exception from the node lookup, the string building, the Fill or the binding is
            ' shown by its message alone. Nothing is rethrown and no further cleanup runs.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub


End Class
