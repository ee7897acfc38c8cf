' Rebuilds the rptStudent report table from a filtered query over the student table named by
' my_table. GetStudentList first empties rptStudent. It then builds a SELECT in which the parent,
' gender and fee conditions are chosen in code, and every other filter is a positional OleDb
' parameter read from the form's boxes. Matching rows are copied into parallel arrays and inserted
' into rptStudent one at a time. myDataAdapter carries the delete and insert commands, and
' v11DataAdapter carries the select. myConnection is opened directly, so it must be closed when
' the method starts.
Imports System.Data.OleDb

Partial Public Class frmRptPara


    Private Sub GetStudentList()

        ''--Delete the data in table rptStudent
        myDataAdapter.DeleteCommand.CommandText = "DELETE * FROM rptStudent"
        ' The delete runs before and outside the Try block, so an error here is not handled by the
        ' message box below.
        myConnection.Open()
        myDataAdapter.DeleteCommand.ExecuteNonQuery()
        myConnection.Close()

        Dim paternal As String
        Dim maternal As String
        Dim guardian As String
        Dim paternalValue As String
        Dim maternalValue As String
        Dim guardianValue As String

        ' Start each fragment and value empty so they are definitely assigned before the SQL is
        ' built.
        maternal = ""
        paternal = ""
        guardian = ""
        maternalValue = ""
        paternalValue = ""
        guardianValue = ""

        'only send those students whoever is a child of the logged onto parent

        If parent_No <> "" Then
            ' For a logged-in parent, that parent's own column must equal fappuserid in upper
            ' case, and the other two columns stay substring searches. For example, Father with
            ' user id "abc" requires fPaternal = 'ABC'.
            If parent_No = "Mother" Then
                maternal = " = ? "
                maternalValue = fappuserid.ToUpper
                paternal = " like ? "
                paternalValue = "%" & txtSt_Paternal.Text & "%"
                guardian = " like ? "
                guardianValue = "%" & txtSt_Guardian.Text & "%"
            ElseIf parent_No = "Father" Then
                paternal = " = ? "
                paternalValue = fappuserid.ToUpper
                maternal = " like ? "
                maternalValue = "%" & txtSt_Maternal.Text & "%"
                guardian = " like ? "
                guardianValue = "%" & txtSt_Guardian.Text & "%"
            ElseIf parent_No = "Guardian" Then
                guardian = " = ? "
                guardianValue = fappuserid.ToUpper
                maternal = " like ? "
                maternalValue = "%" & txtSt_Maternal.Text & "%"
                paternal = " like ? "
                paternalValue = "%" & txtSt_Paternal.Text & "%"
            End If

        Else
            ' With no parent logged in, all three columns use LIKE with the text wrapped in %. An
            ' empty box becomes "%%", which matches any non-null value.
            maternal = " like ? "
            maternalValue = "%" & txtSt_Maternal.Text & "%"
            paternal = " like ? "
            paternalValue = "%" & txtSt_Paternal.Text & "%"
            guardian = " like ? "
            guardianValue = "%" & txtSt_Guardian.Text & "%"
        End If

        Dim stNo() As String
        Dim stFullName() As String
        Dim stNationality() As String
        Dim stAcYear() As String
        Dim stAdmDate() As DateTime
        Dim stSuburb() As String

        Try

            Dim gen As String
            ' Gender is inlined as a literal rather than a parameter, so it adds no placeholder.
            ' Any choice other than Male or Female matches every non-null gender.
            If cmbSt_Gender.Text = "Male" Then
                gen = "='Male' "
            ElseIf cmbSt_Gender.Text = "Female" Then
                gen = "='Female' "
            Else
                gen = " like '%' "
            End If

            Dim yesBusFee As String
            Dim yesFeedngFee As String
            Dim yesOnlyBooksFee As String

            yesBusFee = ""
            yesFeedngFee = ""
            yesOnlyBooksFee = ""

            ' The fee flags are inlined as 'Yes' or 'No'. An unchecked box therefore requires 'No'
            ' rather than ignoring the column.
            If chkPayForBus.Checked = True Then
                yesBusFee = "Yes"
            Else
                yesBusFee = "No"
            End If

            If chkPayForFeeding.Checked = True Then
                yesFeedngFee = "Yes"
            Else
                yesFeedngFee = "No"
            End If
            If chkPayForOnlyBooks.Checked = True Then
                yesOnlyBooksFee = "Yes"
            Else
                yesOnlyBooksFee = "No"
            End If

            Dim v11ds As New DataSet
            ' OleDb placeholders are positional, so the order of ? in this text must match the
            ' order of the parameters added below. There are 25 in all: 21 text values followed by
            ' 4 dates.
            v11DataAdapter.SelectCommand.CommandText = _
           "SELECT fStudentNo,fFullName,fNationality,fAcademicYearAdmitted,fAdmissionDate,fSuburb FROM " & my_table _
           & " WHERE fGender " & gen & " and fAcademicYearAdmitted  " _
           & "like ? " _
           & "and fAcademicYearTermAdmitted like ? " _
           & "and fPhysicalStatus  like ? " _
           & "and fBloodGroup like ? " _
           & "and fSickler like ? " _
           & " and fSpecialDiet like ? " _
           & "and fMaternal " & maternal & " " _
           & "and fPaternal " & paternal & " " _
           & "and fGuardian " & guardian & " " _
           & "and fPreviousSchool like ? " _
           & "and fReligion like ? " _
           & "and fPersonality like ? " _
           & " and fNationality like ? " _
           & "and fRegion like ? " _
           & " and fDistrict like ? " _
           & "and fStudentNo like ? " _
           & " and fStatus like ? " _
           & "and fCityTown like ? " _
           & "and fAllergies like ? " _
           & "and fSuburb like ? " _
           & "and fUserID like ? " _
           & "and fAdmissionDate>= ? " _
           & "and fAdmissionDate < ? " _
           & "and fCreatedDate>= ? " _
           & "and fCreatedDate < ? " _
           & "and fpayforbus='" & yesBusFee & "' " _
           & "and fpayforfeeding='" & yesFeedngFee & "'  " _
           & "and fpayforonlybooks='" & yesOnlyBooksFee & "'  " _
           & " ORDER BY fAcademicYearAdmitted, fFullName"
            With v11DataAdapter.SelectCommand.Parameters
                ' The same command object is reused on every call, so parameters from an earlier
                ' run are removed first.
                .Clear()
                .AddWithValue("?", "%" & cmbSt_RegAY.Text & "%")
                .AddWithValue("?", "%" & cmbSt_RegTerm.Text & "%")
                .AddWithValue("?", "%" & txtSt_Health_Name.Text & "%")
                .AddWithValue("?", "%" & txtSt_BloodGroup.Text & "%")
                .AddWithValue("?", "%" & cmbst_Sickler.Text & "%")
                .AddWithValue("?", "%" & txtSt_SpDiet_Name.Text & "%")
                ' The three parent values go in fMaternal, fPaternal, fGuardian order to match the
                ' SQL. Each is already either an exact user id or a %-wrapped search.
                .AddWithValue("?", maternalValue)
                .AddWithValue("?", paternalValue)
                .AddWithValue("?", guardianValue)
                .AddWithValue("?", "%" & txtSt_PrSch_Name.Text & "%")
                .AddWithValue("?", "%" & txtSt_Religion_Name.Text & "%")
                .AddWithValue("?", "%" & txtSt_Person_Name.Text & "%")
                .AddWithValue("?", "%" & txtSt_Country_Name.Text & "%")
                .AddWithValue("?", "%" & cmbSt_Region.Text & "%")
                .AddWithValue("?", "%" & txtSt_District_Name.Text & "%")
                .AddWithValue("?", "%" & txtSt_No.Text & "%")
                .AddWithValue("?", "%" & cmbSt_Status.Text & "%")
                .AddWithValue("?", "%" & txtSt_City_Name.Text & "%")
                .AddWithValue("?", "%" & txtSt_Allergies_Name.Text & "%")
                .AddWithValue("?", "%" & txtSt_Suburb_Name.Text & "%")
                .AddWithValue("?", "%" & cmbUserID.Text & "%")
                ' Both date ranges include their whole end dates. Each From bound starts at
                ' midnight, and each To bound stops before midnight after its date.
                .Add("?", OleDbType.Date).Value = dateSt_RegDateFrom.Value.Date
                ' For example, From 1 March and To 31 March give >= 1 March 00:00 and < 1 April
                ' 00:00, so rows from any time on 31 March are included.
                .Add("?", OleDbType.Date).Value = dateSt_RegDateTo.Value.Date.AddDays(1)
                .Add("?", OleDbType.Date).Value = dateFrom.Value.Date
                .Add("?", OleDbType.Date).Value = dateTo.Value.Date.AddDays(1)
            End With
            v11DataAdapter.Fill(v11ds)

            ' Fill puts the single result set in the first table of the new DataSet.
            Dim stTable As DataTable = v11ds.Tables(0)
            Dim stRowCount As Integer
            stRowCount = stTable.Rows.Count

            ' With zero rows each array is redimensioned to (-1), which leaves it empty. Both
            ' loops then run no times, and rptStudent stays empty after the delete.
            ReDim stNo(stRowCount - 1)
            ReDim stFullName(stRowCount - 1)
            ReDim stNationality(stRowCount - 1)
            ReDim stAcYear(stRowCount - 1)
            ReDim stAdmDate(stRowCount - 1)
            ReDim stSuburb(stRowCount - 1)


            Dim index As Integer

            For index = 0 To stRowCount - 1 Step 1
                ' Convert.ToString turns a DBNull column into an empty string. The columns are
                ' read by position, following the SELECT column order.
                stNo(index) = Convert.ToString(stTable.Rows(index)(0))
                stFullName(index) = Convert.ToString(stTable.Rows(index)(1))
                stNationality(index) = Convert.ToString(stTable.Rows(index)(2))
                stAcYear(index) = Convert.ToString(stTable.Rows(index)(3))
                ' Convert.ToDateTime throws on a DBNull admission date, which sends control to the
                ' Catch. All rows are read before any insert, so such a failure happens before
                ' anything is written.
                stAdmDate(index) = Convert.ToDateTime(stTable.Rows(index)(4))
                stSuburb(index) = Convert.ToString(stTable.Rows(index)(5))
            Next

            Dim Index2 As Integer
            For Index2 = 0 To stRowCount - 1 Step 1
                ' The command text and parameters are reset for every row. The parameter order
                ' must follow the INSERT column list.
                myDataAdapter.InsertCommand.CommandText = "INSERT INTO rptStudent(fStudentNo,fFullName,fNationality,fAcademicYearAdmitted,fAdmissionDate,fSuburb)" _
                   & "VALUES(?, ?, ?, ?, ?, ?)"
                With myDataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("?", stNo(Index2))
                    .AddWithValue("?", stFullName(Index2))
                    .AddWithValue("?", stNationality(Index2))
                    .AddWithValue("?", stAcYear(Index2))
                    ' The date is added with an explicit Date type so it is not passed as text.
                    .Add("?", OleDbType.Date).Value = stAdmDate(Index2)
                    .AddWithValue("?", stSuburb(Index2))
                End With
                ' Opening and closing around each row makes each insert stand alone, so earlier
                ' rows remain if a later one fails.
                myConnection.Open()
                myDataAdapter.InsertCommand.ExecuteNonQuery()
                myConnection.Close()
            Next

            ' The DataSet is disposed only on the success path.
            v11ds.Dispose()

        Catch ex As Exception
            ' Any failure closes the connection and shows a message. Rows already inserted are kept, and the earlier
            ' delete is not undone.
            If myConnection.State = System.Data.ConnectionState.Open Then myConnection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Student List")
        End Try


    End Sub

End Class
