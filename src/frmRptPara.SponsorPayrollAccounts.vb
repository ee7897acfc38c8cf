' Copies filtered rows from the source table named by my_table into the report table named by
' my_rpt_table, for four reports: sponsors, one employee's salary structure, a monthly payroll
' list and base-account transactions. Each routine sets a SELECT with positional "?" parameters on
' the shared v11DataAdapter, fills a DataSet, copies each row's columns by ordinal into parallel
' arrays, then reuses the adapter's InsertCommand to write one report row per pass. v11Connection
' is opened and closed around each insert. my_table and my_rpt_table must be set before a routine
' runs. GetBaseAccounts calls GetAccountName once per row to add account names.
Imports System.Data.OleDb
Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the sponsor report from the gender, text filters, user and date range on the form.
    ''' Any failure shows a "Get Sponsor" message and ends the copy, and rows inserted before the
    ''' failure stay in the report table because no transaction wraps them.
    ''' </summary>
    Private Sub GetSponsor()
        Try
            Dim gendr As String
            ' "Male" and "Female" become exact matches; any other text, blank included, becomes
            ' like '%' so the gender filter accepts every value.
            If cmbsp_Gender.Text = "Male" Then
                gendr = "='Male' "
            ElseIf cmbsp_Gender.Text = "Female" Then
                gendr = "='Female' "
            Else
                gendr = " like '%' "
            End If
            Dim myData As New DataSet
            ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls
            ' below must follow the order of the placeholders in this text. The gender test is
            ' spliced into the SQL text itself, so it takes no parameter.
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & my_table & _
                                  " WHERE fGender  " & gendr & " and fNo  like ?" & _
                                  " and fMaritalStatus like ?" & _
                                  " and fProfession  like ?" & _
                                  " and fPlaceOfWork like ?" & _
                                  " and fBusiness like ?" & _
                                  "  and fPlaceOfBusiness like ?" & _
                                  " and fUserID like ?" & _
                                  " and fCreatedDate>= ? and fCreatedDate < ? ORDER BY fProfession, fName"
            With v11DataAdapter.SelectCommand.Parameters
                .Clear()
                ' Each text filter is wrapped in % so it matches anywhere in the column. An empty
                ' box gives "%%", which lets every value through.
                .AddWithValue("?", "%" & txtsp_No.Text & "%")
                .AddWithValue("?", "%" & txtsp_MaritalStatus_Name.Text & "%")
                .AddWithValue("?", "%" & txtsp_ProfessionID_Name.Text & "%")
                .AddWithValue("?", "%" & txtsp_ProfessionWorkPlace.Text & "%")
                .AddWithValue("?", "%" & txtsp_BusinessID_Name.Text & "%")
                .AddWithValue("?", "%" & txtsp_BusinessWorkPlace.Text & "%")
                .AddWithValue("?", "%" & cmbUserID.Text & "%")
                ' Both date bounds cover whole days: From starts at midnight of its date, and To
                ' stops before midnight after its date.
                .Add("?", OleDbType.Date).Value = dateFrom.Value.Date
                .Add("?", OleDbType.Date).Value = dateTo.Value.Date.AddDays(1)
            End With
            v11DataAdapter.Fill(myData)
            ' Clearing after Fill stops later users of SelectCommand from receiving these values;
            ' GetAccountName adds no parameters of its own and relies on an empty collection.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim myTable As DataTable = myData.Tables(0)
            Dim mySize As Integer = myTable.Rows.Count
            ' When nothing matches, mySize is 0, each array gets upper bound -1 and is empty, and
            ' both loops below run zero times, so nothing is inserted.
            Dim intBrNo(mySize - 1) As String
            Dim strName(mySize - 1) As String

            Dim strNote(mySize - 1) As String
            Dim strGender(mySize - 1) As String
            Dim strMaritalStatus(mySize - 1) As String
            Dim strProfession(mySize - 1) As String
            Dim strPlaceOfWork(mySize - 1) As String
            Dim strBusiness(mySize - 1) As String
            Dim strPlaceOfBusiness(mySize - 1) As String
            Dim strContact(mySize - 1) As String
            Dim strResidentialAddress(mySize - 1) As String
            Dim strPostalAddress(mySize - 1) As String
            Dim strEmail(mySize - 1) As String
            Dim strUserID(mySize - 1) As String
            Dim txnCreatedDate(mySize - 1) As Date
            Dim txnCreatedTime(mySize - 1) As Date
            For i As Integer = ZERO To mySize - 1
                ' SELECT * returns the table's own column order, so ordinals 0 to 15 must line up
                ' with the insert column list below. Convert.ToString turns DBNull into an empty
                ' string, but Convert.ToDateTime on DBNull throws, which aborts the whole report
                ' through the outer Catch.
                intBrNo(i) = Convert.ToString(myTable.Rows(i)(0))
                strName(i) = Convert.ToString(myTable.Rows(i)(1))
                strNote(i) = Convert.ToString(myTable.Rows(i)(2))
                strGender(i) = Convert.ToString(myTable.Rows(i)(3))
                strMaritalStatus(i) = Convert.ToString(myTable.Rows(i)(4))
                strProfession(i) = Convert.ToString(myTable.Rows(i)(5))
                strPlaceOfWork(i) = Convert.ToString(myTable.Rows(i)(6))
                strBusiness(i) = Convert.ToString(myTable.Rows(i)(7))
                strPlaceOfBusiness(i) = Convert.ToString(myTable.Rows(i)(8))
                strContact(i) = Convert.ToString(myTable.Rows(i)(9))
                strResidentialAddress(i) = Convert.ToString(myTable.Rows(i)(10))
                strPostalAddress(i) = Convert.ToString(myTable.Rows(i)(11))
                strEmail(i) = Convert.ToString(myTable.Rows(i)(12))
                strUserID(i) = Convert.ToString(myTable.Rows(i)(13))
                txnCreatedDate(i) = Convert.ToDateTime(myTable.Rows(i)(14))
                txnCreatedTime(i) = Convert.ToDateTime(myTable.Rows(i)(15))
            Next
            For i As Integer = ZERO To (mySize - 1)
                ' The text is the same on every pass; only the parameter values change per row.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & my_rpt_table & _
                        "(fNo,fName,fNote,fGender,fMaritalStatus,fProfession,fPlaceOfWork,fBusiness,fPlaceOfBusiness,fContact,fResidentialAddress,fPostalAddress,fEmail,fUserID,fCreatedDate,fCreatedTime)" _
                        & "VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    ' Values are added in the same order as the sixteen columns named in the
                    ' INSERT, because binding is positional.
                    .AddWithValue("?", intBrNo(i))
                    .AddWithValue("?", strName(i))
                    .AddWithValue("?", strNote(i))
                    .AddWithValue("?", strGender(i))
                    .AddWithValue("?", strMaritalStatus(i))
                    .AddWithValue("?", strProfession(i))
                    .AddWithValue("?", strPlaceOfWork(i))
                    .AddWithValue("?", strBusiness(i))
                    .AddWithValue("?", strPlaceOfBusiness(i))
                    .AddWithValue("?", strContact(i))
                    .AddWithValue("?", strResidentialAddress(i))
                    .AddWithValue("?", strPostalAddress(i))
                    .AddWithValue("?", strEmail(i))
                    .AddWithValue("?", strUserID(i))
                    .Add("?", OleDbType.Date).Value = txnCreatedDate(i)
                    .Add("?", OleDbType.Date).Value = txnCreatedTime(i)
                End With

                ' Fill opens and closes the connection itself when it starts closed, but
                ' ExecuteNonQuery needs it open, hence the explicit Open. The Finally closes it
                ' even when the insert throws, so the exception reaches the outer Catch with the
                ' connection closed and a later call can open it again.
                v11Connection.Open()
                Try
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                Finally
                    v11Connection.Close()
                End Try
                v11DataAdapter.InsertCommand.Parameters.Clear()
            Next
            myData.Dispose()
        Catch ex As Exception
            ' Reports the first error and stops. Rows written before it are not rolled back.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Sponsor")
        End Try


    End Sub
    ''' <summary>
    ''' Builds the salary-structure report for the employee whose ID is in txtEmpID, by exact match,
    ''' with rows ordered by fName then fType.
    ''' </summary>
    Private Sub GetEmployeeSalStr()
        Try
            Dim myData As New DataSet
            ' Columns are named here, so ordinals 0 to 9 below follow this list rather than the
            ' table's layout.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo,fEmpID,fEmpName ,fName ,fType,fAmount,fBasicSalary,fTotalDeductions,fTotalAllowances,fNetSalary FROM " & my_table & _
                                  " WHERE fEmpID = ?" & _
                                  "    ORDER BY  fName,fType"
            With v11DataAdapter.SelectCommand.Parameters
                .Clear()
                .AddWithValue("?", txtEmpID.Text)
            End With

            v11DataAdapter.Fill(myData)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim myTable As DataTable = myData.Tables(0)
            Dim mySize As Integer = myTable.Rows.Count

            Dim fno(mySize - 1) As String
            Dim fEmpID(mySize - 1) As String
            Dim fEmpName(mySize - 1) As String
            Dim fname(mySize - 1) As String
            Dim ftype(mySize - 1) As String
            Dim famount(mySize - 1) As Double
            Dim fBasic(mySize - 1) As Double
            Dim fDeduct(mySize - 1) As Double
            Dim fAllowance(mySize - 1) As Double
            Dim fNetSal(mySize - 1) As Double

            For i As Integer = ZERO To mySize - 1
                fno(i) = Convert.ToString(myTable.Rows(i)(0))
                fEmpID(i) = Convert.ToString(myTable.Rows(i)(1))
                fEmpName(i) = Convert.ToString(myTable.Rows(i)(2))
                fname(i) = Convert.ToString(myTable.Rows(i)(3))
                ftype(i) = Convert.ToString(myTable.Rows(i)(4))
                famount(i) = Convert.ToDouble(myTable.Rows(i)(5))
                fBasic(i) = Convert.ToDouble(myTable.Rows(i)(6))
                fDeduct(i) = Convert.ToDouble(myTable.Rows(i)(7))
                fAllowance(i) = Convert.ToDouble(myTable.Rows(i)(8))
                fNetSal(i) = Convert.ToDouble(myTable.Rows(i)(9))

            Next

            For i As Integer = ZERO To mySize - 1
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & my_rpt_table & _
                       "(fNo,fEmpID,fEmpName ,fName ,fType,fAmount,fBasicSalary,fTotalDeductions,fTotalAllowances,fNetSalary )" _
                       & "VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("?", fno(i))
                    .AddWithValue("?", fEmpID(i))
                    .AddWithValue("?", fEmpName(i))
                    .AddWithValue("?", fname(i))
                    .AddWithValue("?", ftype(i))
                    ' Amounts are passed as Double, so AddWithValue infers a double parameter type
                    ' for these columns.
                    .AddWithValue("?", famount(i))
                    .AddWithValue("?", fBasic(i))
                    .AddWithValue("?", fDeduct(i))
                    .AddWithValue("?", fAllowance(i))
                    .AddWithValue("?", fNetSal(i))
                End With

                v11Connection.Open()
                Try
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                Finally
                    v11Connection.Close()
                End Try
                v11DataAdapter.InsertCommand.Parameters.Clear()
            Next
            myData.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Employee Salary Structure")
        End Try


    End Sub
    ''' <summary>
    ''' Builds the payroll list for the month in cmbMonth and the year in cmbYear, with rows ordered
    ''' by fEmpType.
    ''' </summary>
    Private Sub GetPayRollList()
        Try
            Dim myData As New DataSet
            ' The month is a parameter while the year is spliced in as a number. Val reads leading
            ' digits, so a year box holding "2021x" yields 2021, and a blank box yields 0, which
            ' then only matches rows with fYear = 0.
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & my_table & _
                                  " WHERE  fMonth=?" & _
                                  " and fYear=" & Val(cmbYear.Text) & _
                                  "    ORDER BY  fEmpType"
            With v11DataAdapter.SelectCommand.Parameters
                .Clear()
                .AddWithValue("?", cmbMonth.Text)
            End With

            v11DataAdapter.Fill(myData)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim myTable As DataTable = myData.Tables(0)
            Dim mySize As Integer = myTable.Rows.Count
            Dim fno(mySize - 1) As String
            Dim fmonth(mySize - 1) As String
            ' fyear and ftype are read as Double, so a null or non-numeric value in source
            ' ordinals 2 or 5 throws and stops the report.
            Dim fyear(mySize - 1) As Double
            Dim femp(mySize - 1) As String
            Dim fEmpName(mySize - 1) As String
            Dim ftype(mySize - 1) As Double
            Dim fBasic(mySize - 1) As Double
            Dim fDeduct(mySize - 1) As Double
            Dim fAllowance(mySize - 1) As Double
            Dim fSSNIT(mySize - 1) As String
            Dim fEmpType(mySize - 1) As String
            Dim txnCreatedDate(mySize - 1) As Date
            Dim fUserID(mySize - 1) As String
            Dim txnCreatedTime(mySize - 1) As Date
            For i As Integer = ZERO To mySize - 1
                fno(i) = Convert.ToString(myTable.Rows(i)(0))
                fmonth(i) = Convert.ToString(myTable.Rows(i)(1))
                fyear(i) = Convert.ToDouble(myTable.Rows(i)(2))
                femp(i) = Convert.ToString(myTable.Rows(i)(3))
                fEmpName(i) = Convert.ToString(myTable.Rows(i)(4))
                ftype(i) = Convert.ToDouble(myTable.Rows(i)(5))
                fBasic(i) = Convert.ToDouble(myTable.Rows(i)(6))
                fDeduct(i) = Convert.ToDouble(myTable.Rows(i)(7))
                fAllowance(i) = Convert.ToDouble(myTable.Rows(i)(8))
                fSSNIT(i) = Convert.ToString(myTable.Rows(i)(9))
                fEmpType(i) = Convert.ToString(myTable.Rows(i)(10))
                txnCreatedDate(i) = Convert.ToDateTime(myTable.Rows(i)(11))
                fUserID(i) = Convert.ToString(myTable.Rows(i)(12))
                txnCreatedTime(i) = Convert.ToDateTime(myTable.Rows(i)(13))

            Next

            For i As Integer = ZERO To mySize - 1
                ' Values go in by position, so source ordinal 5 lands in fBasicSalary, 6 in
                ' fTotalDeductible, 7 in fTotalAllowance, 8 in fNetSalary, 11 in fDateEmployed, 12
                ' in fUserID and 13 in fCreatedDate.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & my_rpt_table & _
                       "(fNo,fMonth,fYear ,fEmpID ,fEmpName,fBasicSalary,fTotalDeductible,fTotalAllowance,fNetSalary,fSSNIT,fEmpType,fDateEmployed,fUserID ,fCreatedDate)" _
                       & "VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("?", fno(i))
                    .AddWithValue("?", fmonth(i))
                    .AddWithValue("?", fyear(i))
                    .AddWithValue("?", femp(i))
                    .AddWithValue("?", fEmpName(i))
                    .AddWithValue("?", ftype(i))
                    .AddWithValue("?", fBasic(i))
                    .AddWithValue("?", fDeduct(i))
                    .AddWithValue("?", fAllowance(i))
                    .AddWithValue("?", fSSNIT(i))
                    .AddWithValue("?", fEmpType(i))
                    ' This is source ordinal 11, written to the twelfth placeholder,
                    ' fDateEmployed.
                    .Add("?", OleDbType.Date).Value = txnCreatedDate(i)
                    .AddWithValue("?", fUserID(i))
                    .Add("?", OleDbType.Date).Value = txnCreatedTime(i)
                End With

                v11Connection.Open()
                Try
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                Finally
                    v11Connection.Close()
                End Try
                v11DataAdapter.InsertCommand.Parameters.Clear()
            Next
            myData.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Payroll")
        End Try


    End Sub
    ''' <summary>
    ''' Returns the fAccountName for accID from tbAccount, or an empty string when no row matches or
    ''' the query fails (after showing a message). It overwrites SelectCommand.CommandText and runs
    ''' without parameters, so a caller must finish its own Fill and clear the parameters first, as
    ''' GetBaseAccounts does.
    ''' </summary>
    Public Function GetAccountName(ByVal accID As Double) As String
        Try
            Dim mySet As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fAccountName FROM tbAccount " & _
                  "WHERE fAccountID= '" & accID & "'"

            v11DataAdapter.Fill(mySet)
            Dim myTable As DataTable = mySet.Tables(0)
            If myTable.Rows.Count > 0 Then
                ' Only the first matching row's name is returned when several rows share the ID.
                Return Convert.ToString(myTable.Rows(ZERO)(ZERO))
            Else
                Return ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Account Name")
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Builds the base-account report. With the account ID box blank it filters by base account,
    ''' user and date range; otherwise it also requires an exact fAccountID.
    ''' </summary>
    Private Sub GetBaseAccounts()
        Try
            Dim myData As New DataSet
            ' Trim makes a box holding only spaces count as blank, so it takes the broader query.
            If (Trim(txtAccountID.Text) = "") Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & my_table & _
                                  " WHERE fBaseAccount like ?" & _
                                  " and fUserID like ?" & _
                                  " and fCreatedDate>= ? and fCreatedDate < ?" & _
                                  "    ORDER BY  fBaseAccount,fPaidBy"
                With v11DataAdapter.SelectCommand.Parameters
                    .Clear()
                    .AddWithValue("?", "%" & Trim(cmbBaseAccount.Text) & "%")
                    .AddWithValue("?", "%" & cmbUserID.Text & "%")
                    ' Choosing the same day in both pickers gives a one-day window, from that
                    ' day's midnight up to but not including the next midnight.
                    .Add("?", OleDbType.Date).Value = dateFrom.Value.Date
                    .Add("?", OleDbType.Date).Value = dateTo.Value.Date.AddDays(1)
                End With
            Else
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " & my_table & _
                                  " WHERE fAccountID =? and  fBaseAccount like ?" & _
                                  " and fUserID like ?" & _
                                  " and fCreatedDate>= ? and fCreatedDate < ?" & _
                                  "    ORDER BY  fBaseAccount,fPaidBy"
                With v11DataAdapter.SelectCommand.Parameters
                    .Clear()
                    ' Val reads the leading number from the trimmed text, so "12a" filters on
                    ' account 12 and text with no leading digits filters on account 0.
                    .AddWithValue("?", Val(Trim(txtAccountID.Text)))
                    .AddWithValue("?", "%" & Trim(cmbBaseAccount.Text) & "%")
                    .AddWithValue("?", "%" & cmbUserID.Text & "%")
                    .Add("?", OleDbType.Date).Value = dateFrom.Value.Date
                    .Add("?", OleDbType.Date).Value = dateTo.Value.Date.AddDays(1)
                End With
            End If
            v11DataAdapter.Fill(myData)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim myTable As DataTable = myData.Tables(0)
            Dim mySize As Integer = myTable.Rows.Count
            Dim fTxnID(mySize - 1) As String
            Dim famount(mySize - 1) As Double
            Dim fPaidBy(mySize - 1) As String
            Dim fDescription(mySize - 1) As String
            Dim fAccountID(mySize - 1) As Double
            Dim fWeightSide(mySize - 1) As Integer
            Dim fTransactionType(mySize - 1) As String
            Dim fBaseAccount(mySize - 1) As String
            Dim fUserID(mySize - 1) As String
            Dim fCreatedDate(mySize - 1) As Date
            Dim fCreatedTime(mySize - 1) As Date
            Dim stAccountName(mySize - 1) As String

            For i As Integer = ZERO To mySize - 1
                fTxnID(i) = Convert.ToString(myTable.Rows(i)(0))
                famount(i) = Convert.ToDouble(myTable.Rows(i)(1))
                fPaidBy(i) = Convert.ToString(myTable.Rows(i)(2))
                fDescription(i) = Convert.ToString(myTable.Rows(i)(3))
                fAccountID(i) = Convert.ToDouble(myTable.Rows(i)(4))
                ' Convert.ToInt16 throws when the stored weight side is outside -32768 to 32767 or
                ' null.
                fWeightSide(i) = Convert.ToInt16(myTable.Rows(i)(5))
                fTransactionType(i) = Convert.ToString(myTable.Rows(i)(6))
                fBaseAccount(i) = Convert.ToString(myTable.Rows(i)(7))
                fUserID(i) = Convert.ToString(myTable.Rows(i)(8))
                fCreatedDate(i) = Convert.ToDateTime(myTable.Rows(i)(9))
                fCreatedTime(i) = Convert.ToDateTime(myTable.Rows(i)(10))
                ' Only rows whose type is exactly "Expense" are negated, so an expense of 250 is
                ' written as -250 and every other type keeps its sign.
                If fTransactionType(i) = "Expense" Then
                    famount(i) = -1 * famount(i)
                End If
            Next
            ' Names are looked up only after the read loop, because each GetAccountName call
            ' replaces SelectCommand's text. A failed lookup shows its own message and returns an
            ' empty name, so this loop keeps going and that row is inserted with a blank
            ' fAccountName.
            For i As Integer = ZERO To (mySize - 1)
                stAccountName(i) = GetAccountName(fAccountID(i))
            Next
            For i As Integer = ZERO To mySize - 1
                ' The account name is the only column that does not come from the source row; it
                ' is added sixth, matching fAccountName's place in the column list.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & my_rpt_table & _
                       "(fTxnID,fAmount,fPaidBy ,fDescription ,fAccountID,fAccountName,fWeightSide,fTransactionType,fBaseAccount,fUserID,fCreatedDate,fCreatedTime)" _
                       & "VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("?", fTxnID(i))
                    .AddWithValue("?", famount(i))
                    .AddWithValue("?", fPaidBy(i))
                    .AddWithValue("?", fDescription(i))
                    .AddWithValue("?", fAccountID(i))
                    .AddWithValue("?", stAccountName(i))
                    .AddWithValue("?", fWeightSide(i))
                    .AddWithValue("?", fTransactionType(i))
                    .AddWithValue("?", fBaseAccount(i))
                    .AddWithValue("?", fUserID(i))
                    .Add("?", OleDbType.Date).Value = fCreatedDate(i)
                    .Add("?", OleDbType.Date).Value = fCreatedTime(i)
                End With

                v11Connection.Open()
                Try
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                Finally
                    v11Connection.Close()
                End Try
                v11DataAdapter.InsertCommand.Parameters.Clear()
            Next
            myData.Dispose()
        Catch ex As Exception
            ' Errors from the query, conversions or inserts end up here. GetAccountName failures
            ' do not, because that function catches its own errors.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Base Account")
        End Try


    End Sub
End Class
