Imports System.Resources
Imports System.Security.Principal
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Data.Sql
Imports Microsoft.Win32
Imports System.Text.RegularExpressions

Partial Public Class frmAdministration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles cmdCreate. adminType chooses one of three paths, "School", "Class" or "Term". Each
    ''' path checks its input and rights, then puts an INSERT into v11DataAdapter.InsertCommand.
    ''' That command runs once after the branches, followed by the picture save, the activity log
    ''' and, when switched on, a tbLog row.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreate.Click

        ' Refreshes the f_manage_* rights that the branches below test.
        GetUserPriv()

        ' Resets the shared session lock, as each screen does when it opens.
        locks = 0
        lock = False

        Try


            Dim ID As String

            ID = ""

            ' A class is not checked for a duplicate name because its name is built later from
            ' code, class and year, not taken as typed.
            If adminType = "Class" Then
                'no action here
            Else

                Dim dt As DataTable

                ' Reset drops any tables from earlier fills, so Tables(0) is this query's result.
                v11DataSet.Reset()
                ' tabTable and tabName give the table and name column for the current adminType;
                ' the typed name is quoted through SqlText.
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " + tabTable + " WHERE " + tabName + "= '" + SqlText(Trim(tabNameTextBox.Text)) + "'"
                v11DataAdapter.Fill(v11DataSet)
                dt = v11DataSet.Tables(0)

                ' Any existing row with the same name stops creation before anything is written.
                If dt.Rows.Count > 0 Then
                    MsgBox("This " + adminType + " has been created already.", MsgBoxStyle.Exclamation, adminType + " Exists")
                    Exit Sub
                End If

            End If

            ' The branches below copy tabIDTextBox.Text into their code boxes after this call, so
            ' it has to stay ahead of them.
            GenerateID()

            If adminType = "School" Then

                If Trim(txtEmail.Text) <> "" AndAlso isEmailField(Trim(txtEmail.Text)) = False Then
                    MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                    txtEmail.Focus()
                    Exit Sub
                End If

                ' ID takes the code box's text before the next step overwrites that box with
                ' tabIDTextBox.Text; ID is the record ID written to tbLog.
                ID = Trim(txtSchoolCode.Text)

                ' The rights check comes after the email check, so a bad address is reported even
                ' to a user without the right.
                If f_manage_school <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub

                Else

                    txtSchoolCode.Text = tabIDTextBox.Text

                    If Trim(txtSchoolName.Text) = "" Then
                        MsgBox("Please enter the name of the school.", MsgBoxStyle.Exclamation, "School Name")
                        txtSchoolName.Focus()
                        Exit Sub
                    End If

                    ' 18 columns and 18 values that must stay aligned one for one. Every value is
                    ' a quoted literal with text passed through SqlText. Dates go in as their
                    ' string form, both from GetCurrentServerDateTime for the created columns and
                    ' from dateDateFounded.
                    v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & tabTable & "(fSchoolNumber,fSchoolName,fLocation,fPostalAddress,fContactName,fTelephone,fFax,fUserID,fCreatedDate,fCreatedTime" & _
                        ",fMotto,fMission,fVision,fSchoolTypeNumber,fAcademicYearFounded,fDateFounded,fNote,fEmail" & _
                        ")VALUES('" & SqlText(Trim(txtSchoolCode.Text)) & "' , '" & SqlText(Trim(txtSchoolName.Text)) & _
                         "' , '" & SqlText(Trim(txtSchoolLocation.Text)) & "' , '" & SqlText(Trim(txtSchoolPostal.Text)) & "' , '" & SqlText(Trim(txtContactName.Text)) & _
                          "' , '" & SqlText(Trim(txtTelephone.Text)) & "' , '" & SqlText(Trim(txtSchoolFax.Text)) & _
                         "' , '" & SqlText(fappuserid) & "' , '" & GetCurrentServerDateTime() & "' , '" & GetCurrentServerDateTime() & _
                         "' , '" & SqlText(Trim(txtMotto.Text)) & "' , '" & SqlText(Trim(txtMission.Text)) & "' , '" & SqlText(Trim(txtVision.Text)) & "' , '" & SqlText(Trim(cmbSchoolType.Text)) & "' , '" & SqlText(Trim(cmbFirstAcaYear.Text)) & "' , '" & dateDateFounded.Value & "' , '" & SqlText(Trim(txtSchoolNote.Text)) & "' , '" & SqlText(Trim(txtEmail.Text)) & _
                         "')"

                End If

            ElseIf adminType = "Class" Then

                If Trim(txtClassEmail.Text) <> "" AndAlso isEmailField(Trim(txtClassEmail.Text)) = False Then
                    MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                    txtClassEmail.Focus()
                    Exit Sub
                End If

                ' As for schools, ID keeps the code before it is replaced below.
                ID = Trim(txtClassCode.Text)

                If f_manage_class <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub

                Else

                    txtClassCode.Text = tabIDTextBox.Text
                    ' For example, code "C7", class "Form 2" and year "Y1" give the name "C7_Form
                    ' 2_Y1".
                    txtClassName.Text = Trim(txtClassCode.Text) + "_" + Trim(cmbClass.Text) + "_" + cmbAcademicYear.Text

                    If Trim(txtClassName.Text) = "" Then
                        MsgBox("Please enter the name of the class.", MsgBoxStyle.Exclamation, "Class Name")
                        txtClassName.Focus()
                        Exit Sub
                    End If

                    ' Counts pass through Val, so "12 chairs" is stored as 12 and an empty box as
                    ' 0. fArchive starts as 'Open', and the column and value lists must keep the
                    ' same order.
                    v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & tabTable & "(fClassCode,fClassName,fClass,fAcademicYear,fUserID,fCreatedDate,fCreatedTime,fDefaultSize,fDefaultTeachers" & _
                            ",fNoDoors,fNoWindows,fNoAirConditioner,fNoFans,fBoardType,fMarkerType" & _
                            ",fNoChairs,fNoTables,fNoBookShelf,fNoLight,fNoTeacherTable,fNoTeacherChair,fFloorType,fWallColour,fNoWallClock,fNote,fArchive" & _
                            ",fClassTelephone,fClassEmail,fClassMaster" & _
                            ")VALUES('" & SqlText(Trim(txtClassCode.Text)) & "' , '" & SqlText(Trim(txtClassName.Text)) & _
                             "' , '" & SqlText(Trim(cmbClass.Text)) & "' , '" & SqlText(Trim(cmbAcademicYear.Text)) & _
                             "' , '" & SqlText(fappuserid) & "' , '" & GetCurrentServerDateTime() & "' , '" & GetCurrentServerDateTime() & _
                             "' , '" & Val(cmbDefaultSize.Text) & "' , '" & Val((cmbDefaultNoTeachers.Text)) & _
                             "' , '" & Val(cmbDoors.Text) & "' , '" & Val(cmbWindows.Text) & _
                             "' , '" & Val(cmbAirConditioner.Text) & "' , '" & Val(cmbFans.Text) & _
                          "' , '" & SqlText(Trim(cmbBoardType.Text)) & "' , '" & SqlText(Trim(cmbMarkerType.Text)) & _
                          "' , '" & Val(cmbChairs.Text) & "' , '" & Val(cmbTables.Text) & _
                          "' , '" & Val(cmbBookShelves.Text) & "' , '" & Val(cmbLights.Text) & _
                          "' , '" & Val(cmbTeacherTables.Text) & "' , '" & Val(cmbTeacherChairs.Text) & _
                           "' , '" & SqlText(Trim(cmbFloorType.Text)) & "' , '" & SqlText(Trim(cmbWallColour.Text)) & _
                           "' , '" & Val(cmbWallClocks.Text) & "' , '" & SqlText(Trim(txtClassNote.Text)) & "' , 'Open" & _
                           "' , '" & SqlText(Trim(txtClassTelephone.Text)) & "' , '" & SqlText(Trim(txtClassEmail.Text)) & _
                          "' , '" & SqlText(Trim(cmbClassMaster.Text)) & _
                          "')"

                End If

            ElseIf adminType = "Term" Then

                ' Runs before ID is captured and before the term's fields are read for the insert
                ' below.
                Call GetNoTermDays()

                ID = Trim(txtTermCode.Text)

                If f_manage_term <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub

                Else

                    txtTermCode.Text = tabIDTextBox.Text
                    ' className is set by cmbClassCode_SelectedIndexChanged. With code "T3", term
                    ' "Term 1" and class name "C7_Form 2_Y1", the term is named "T3_Term 1_C7_Form
                    ' 2_Y1".
                    txtTermName.Text = Trim(txtTermCode.Text) + "_" + Trim(cmbTerm.Text) + "_" + className

                    If Trim(txtTermName.Text) = "" Then
                        MsgBox("Please enter the name of the term.", MsgBoxStyle.Exclamation, "Term Name")
                        txtTermName.Focus()
                        Exit Sub
                    End If

                    ' This is tested after the name is built, so the class code is the last thing
                    ' checked before the insert.
                    If Trim(cmbClassCode.Text) = "" Then
                        MsgBox("Please select the class this term belongs.", MsgBoxStyle.Exclamation, "Class")
                        cmbClassCode.Focus()
                        Exit Sub
                    End If

                    ' All twelve subject IDs (cmbS1-cmbS12) and names (txtS1-txtS12) are written
                    ' whatever fNoSubjects says. The fSubject_n / fSubject_n_Name columns are read
                    ' back by FindTerm, and fArchive starts as 'Open'.
                    v11DataAdapter.InsertCommand.CommandText = "INSERT INTO " & tabTable & "(fTermCode,fTermName,fClassCode,fTerm,fHolidays,fNoWeeks,fUserID,fCreatedDate,fCreatedTime,fStartDate,fEndDate,fNoDays,fMidTermDate,fNoMidDays,fNote,fPromotionClass,fDemotionClass,fNextTermDate,fArchive,fNoSubjects,fSubject_1_Name,fSubject_2_Name,fSubject_3_Name,fSubject_4_Name,fSubject_5_Name,fSubject_6_Name,fSubject_7_Name,fSubject_8_Name,fSubject_9_Name" & _
                            ",fSubject_10_Name,fSubject_11_Name,fSubject_12_Name,fSubject_1,fSubject_2,fSubject_3,fSubject_4,fSubject_5,fSubject_6,fSubject_7,fSubject_8,fSubject_9,fSubject_10,fSubject_11,fSubject_12" & _
                            ")VALUES('" & SqlText(Trim(txtTermCode.Text)) & "' , '" & SqlText(Trim(txtTermName.Text)) & _
                             "' , '" & SqlText(Trim(cmbClassCode.Text)) & "' , '" & SqlText(Trim(cmbTerm.Text)) & "' , '" & Val(cmbHolidays.Text) & "' , '" & Val(cmbNoWeeks.Text) & "' , '" & SqlText(fappuserid) & "' , '" & GetCurrentServerDateTime() & "' , '" & GetCurrentServerDateTime() & "' , '" & dateTermStart.Value & "' , '" & dateTermEnd.Value & _
                             "' , '" & Val(cmbTermDays.Text) & "' , '" & dateMidTermStart.Value & "' , '" & Val(cmbMidTermDays.Text) & "' , '" & SqlText(Trim(txtTermNote.Text)) & "' , '" & SqlText(cmbPromotionClass.Text) & "' , '" & SqlText(cmbDemotionClass.Text) & "' , '" & dateNextTerm.Value & "' , 'Open" & _
                             "' , '" & Val(cmbNoSubjects.Text) & "' , '" & SqlText(Trim(txtS1.Text)) & "' , '" & SqlText(Trim(txtS2.Text)) & "' , '" & SqlText(Trim(txtS3.Text)) & "' , '" & SqlText(Trim(txtS4.Text)) & _
                             "' , '" & SqlText(Trim(txtS5.Text)) & "' , '" & SqlText(Trim(txtS6.Text)) & "' , '" & SqlText(Trim(txtS7.Text)) & "' , '" & SqlText(Trim(txtS8.Text)) & "' , '" & SqlText(Trim(txtS9.Text)) & "' , '" & SqlText(Trim(txtS10.Text)) & "' , '" & SqlText(Trim(txtS11.Text)) & "' , '" & SqlText(Trim(txtS12.Text)) & _
                             "' , '" & SqlText(Trim(cmbS1.Text)) & "' , '" & SqlText(Trim(cmbS2.Text)) & "' , '" & SqlText(Trim(cmbS3.Text)) & "' , '" & SqlText(Trim(cmbS4.Text)) & _
                             "' , '" & SqlText(Trim(cmbS5.Text)) & "' , '" & SqlText(Trim(cmbS6.Text)) & "' , '" & SqlText(Trim(cmbS7.Text)) & "' , '" & SqlText(Trim(cmbS8.Text)) & "' , '" & SqlText(Trim(cmbS9.Text)) & "' , '" & SqlText(Trim(cmbS10.Text)) & "' , '" & SqlText(Trim(cmbS11.Text)) & "' , '" & SqlText(Trim(cmbS12.Text)) & _
                             "')"

                End If

            End If

            ' InsertCommand is run directly, not through the adapter's Update, so the connection
            ' is opened and closed by hand. A failure leaves it open for the Catch to close.
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()

            ' Pictures are saved only after the row exists; a term has none.
            If adminType = "School" Then

                Call SaveSchoolCrest()

            ElseIf adminType = "Class" Then

                Call SaveClassPicture()

            End If


            LogUserActivityInMonitor("Creates " + adminType)

            MsgBox(adminType + " successfully created.", MsgBoxStyle.Information, "Saved")

            ' tbLog is written only when floggingstatus is exactly "Yes"; ftime and fdate both
            ' take the current date and time.
            If floggingstatus = "Yes" Then

                Dim text As String = adminType + " created successfully"

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & _
                                             "VALUES('" & SqlText(fappuserid) & _
                                      "' , '" & SqlText(ID) & _
                                     "' , '" & SqlText(text) & _
                                      "' , '" & GetCurrentServerDateTime() & "' , '" & GetCurrentServerDateTime() & _
                                            "')"

                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()

            End If

        Catch ex As Exception
            ' Closed first so that later Opens on the shared connection do not fail.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text stays inside its '...' literal: "O'Neil" becomes
    ''' "O''Neil", which the database stores as "O'Neil".
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub cmdLookupBoardType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupBoardType.Click
        ' The four option lookups differ only in the list filled, the title and the table.
        LookupOption(cmbBoardType, "Board Type", "tbBoardType")
    End Sub

    Private Sub cmdLookupFloorType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupFloorType.Click
        LookupOption(cmbFloorType, "Floor Type", "tbFloorType")
    End Sub

    Private Sub cmdLookupMarkerType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupMarkerType.Click
        LookupOption(cmbMarkerType, "Marker Type", "tbMarkerType")
    End Sub

    Private Sub cmdLookupWallColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupWallColour.Click
        LookupOption(cmbWallColour, "Wall Colour", "tbWallColour")
    End Sub

    ''' <summary>Puts the name chosen (or added) in an option table into its list.</summary>
    Private Sub LookupOption(ByVal list As ComboBox, ByVal type As String, ByVal table As String)
        ' The three globals are set before me_LOV is created because it works from them. This
        ' lookup alone sets lov_add to True; the others set False.
        lov_add = True
        lov_type = type
        lov_Table = table
        Dim lovForm As New me_LOV
        ' On Cancel the list and its text are left as they were.
        If lovForm.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The name is added if missing so that setting Text shows it as an item.
        If list.Items.Contains(lov_Name) = False Then
            list.Items.Add(lov_Name)
        End If
        list.Text = lov_Name
    End Sub

    Private Sub cmdUserLov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserLov.Click
        lov_add = False
        lov_type = "Application Users"
        lov_Table = "tbApplicationUsers"
        Dim lovForm As New me_LOV
        If lovForm.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Only the text is set; the user's name is not added to the list's items.
        cmbClassMaster.Text = lov_Name
    End Sub

    Private Sub cmdLookupS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS1.Click, cmdLookupS2.Click, cmdLookupS3.Click, cmdLookupS4.Click, cmdLookupS5.Click, cmdLookupS6.Click, cmdLookupS7.Click, cmdLookupS8.Click, cmdLookupS9.Click, cmdLookupS10.Click, cmdLookupS11.Click, cmdLookupS12.Click
        ' The button's name supplies the row number: cmdLookupS7 gives "7", which finds cmbS7 and
        ' txtS7. Find(…, True) also searches nested containers, and (0) throws if the control is
        ' missing, so these controls must keep their names.
        Dim n As String = CType(sender, Button).Name.Substring("cmdLookupS".Length)
        subj_cmb = CType(Controls.Find("cmbS" & n, True)(0), ComboBox)
        subj_txt = CType(Controls.Find("txtS" & n, True)(0), TextBox)
        lov_add = False
        lov_type = "Subject"
        lov_Table = "tbSubject"
        Dim lovForm As New me_LOV
        If lovForm.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' subj_id and subj_name keep the last pick; the combo shows the subject ID and the text
        ' box its name.
        subj_id = lov_ID
        subj_name = lov_Name
        If subj_cmb.Items.Contains(subj_id) = False Then
            subj_cmb.Items.Add(subj_id)
        End If
        subj_cmb.Text = subj_id
        subj_txt.Text = subj_name
    End Sub

    ''' <summary>The subject lookups open for as many subjects as the term has.</summary>
    Private Sub cmbNoSubjects_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNoSubjects.SelectedIndexChanged
        ' With "5" chosen, buttons 1-5 are enabled and 6-12 disabled; an empty or non-numeric
        ' choice gives Val 0 and disables all twelve. Subjects already filled beyond the count are
        ' not cleared.
        For n As Integer = 1 To 12
            Controls.Find("cmdLookupS" & n, True)(0).Enabled = (n <= Val(cmbNoSubjects.Text))
        Next
    End Sub

    Private Sub cmdLookupClassCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupClassCode.Click, cmdLookupClassName.Click
        ' cmdLookupClassCode and cmdLookupClassName share this handler; lov_ID holds the chosen
        ' class code.
        If LookupClass() Then FindClass(lov_ID)
    End Sub

    Private Sub cmdLookupClassCodeT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupClassCodeT.Click
        ' On the Term tab only the class code is filled in, not the whole class.
        If LookupClass() = False Then Exit Sub
        If cmbClassCode.Items.Contains(lov_ID) = False Then
            cmbClassCode.Items.Add(lov_ID)
        End If
        cmbClassCode.Text = lov_ID
    End Sub

    Private Function LookupClass() As Boolean
        ' Returns True only when me_LOV closes with OK, and only then does lov_ID hold a class.
        lov_add = False
        lov_type = "Class"
        lov_Table = "tbClass"
        Dim lovForm As New me_LOV
        Return lovForm.ShowDialog() = DialogResult.OK
    End Function

    ''' <summary>The term's class: its name goes into the term's name, its picture is shown.</summary>
    Private Sub cmbClassCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbClassCode.SelectedIndexChanged
        Try
            ' Parameters are cleared before and after the fill so no parameter is left on
            ' SelectCommand for later string-built queries such as the duplicate check in
            ' cmdSave_Click.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassName, fClassPicture FROM tbClass WHERE fClassCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fClassCode", Trim(cmbClassCode.Text))
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim dt As DataTable = v11DataSet.Tables(0)
            ' With anything but exactly one match, className becomes "" and the picture is
            ' cleared, so a term created then gets a name with an empty class part.
            If dt.Rows.Count = 1 Then
                className = Convert.ToString(dt.Rows(0).Item(0))
                picClassTerm.Image = StoredPicture(dt.Rows(0).Item(1))
            Else
                className = ""
                picClassTerm.Image = Nothing
            End If
            txtClassTermName.Text = className
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Class")
        End Try
    End Sub

    ''' <summary>Opens the term's class on the Class tab.</summary>
    Private Sub picClassTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picClassTerm.Click
        If Trim(cmbClassCode.Text) = "" Then Exit Sub
        ' The code is taken before the tab is switched and passed to FindClass.
        Dim code As String = Trim(cmbClassCode.Text)
        TabControl1.SelectedTab = tabClass
        FindClass(code)
    End Sub

    Private Sub FindClass(ByVal code As String)
        Try
            Dim dt As New DataTable
            ' Needs exactly one row. Each list is filled through ShowItem, which adds a stored
            ' value the list lacks so it can still be shown.
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbClass WHERE fClassCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fClassCode", code)
            v11DataAdapter.Fill(dt)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            If dt.Rows.Count <> 1 Then
                MsgBox("There is no Class with ID: " & code & ".", MsgBoxStyle.Exclamation, "Class")
                Exit Sub
            End If
            Dim row As DataRow = dt.Rows(0)
            txtClassCode.Text = Convert.ToString(row("fClassCode"))
            txtClassName.Text = Convert.ToString(row("fClassName"))
            ShowItem(cmbClass, row("fClass"))
            ShowItem(cmbAcademicYear, row("fAcademicYear"))
            ShowItem(cmbDefaultSize, row("fDefaultSize"))
            ShowItem(cmbDefaultNoTeachers, row("fDefaultTeachers"))
            ShowItem(cmbDoors, row("fNoDoors"))
            ShowItem(cmbWindows, row("fNoWindows"))
            ShowItem(cmbAirConditioner, row("fNoAirConditioner"))
            ShowItem(cmbFans, row("fNoFans"))
            ShowItem(cmbBoardType, row("fBoardType"))
            ShowItem(cmbMarkerType, row("fMarkerType"))
            ShowItem(cmbChairs, row("fNoChairs"))
            ShowItem(cmbTables, row("fNoTables"))
            ShowItem(cmbBookShelves, row("fNoBookShelf"))
            ShowItem(cmbLights, row("fNoLight"))
            ShowItem(cmbTeacherTables, row("fNoTeacherTable"))
            ShowItem(cmbTeacherChairs, row("fNoTeacherChair"))
            ShowItem(cmbFloorType, row("fFloorType"))
            ShowItem(cmbWallColour, row("fWallColour"))
            ShowItem(cmbWallClocks, row("fNoWallClock"))
            txtClassNote.Text = Convert.ToString(row("fNote"))
            ShowItem(cmbArchive, row("fArchive"))
            txtClassTelephone.Text = Convert.ToString(row("fClassTelephone"))
            txtClassEmail.Text = Convert.ToString(row("fClassEmail"))
            cmbClassMaster.Text = Convert.ToString(row("fClassMaster"))
            picClass.Image = StoredPicture(row("fClassPicture"))
            ShowCreated(row)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Class")
        End Try
    End Sub

    ''' <summary>Shows a chosen term; Back and Next then page through the terms that matched.</summary>
    Private Sub cmdLookupTermCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTermCode.Click, cmdLookupTermName.Click
        ' Back and Next stay hidden unless the lookup returns several matches. Resetting _recNo to
        ' 0 keeps a count left from an earlier search from showing them.
        cmdBack.Visible = False
        cmdNext.Visible = False
        _recNo = 0
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim lovForm As New me_LOV
        If lovForm.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' _recNo above 0 means the matched term codes are in _studCache.
        If _recNo > 0 Then
            ' The position of the chosen code in the cache; IndexOf gives -1 when it is absent,
            ' and Math.Max turns that into 0.
            _n_checker = Math.Max(Array.IndexOf(_studCache, lov_ID), 0)
            cmdBack.Visible = True
            cmdNext.Visible = True
        End If
        FindTerm(lov_ID)
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Wraps at the end: with _recNo 3, the positions run 0, 1, 2, 0.
        If _n_checker >= _recNo - 1 Then _n_checker = -1
        _n_checker += 1
        FindTerm(_studCache(_n_checker))
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        ' Wraps at the start: with _recNo 3, the positions run 0, 2, 1, 0.
        If _n_checker < 1 Then _n_checker = _recNo
        _n_checker -= 1
        FindTerm(_studCache(_n_checker))
    End Sub

    Private Sub FindTerm(ByVal code As String)
        Try
            Dim dt As New DataTable
            ' Clears the parameters before and after, as in cmbClassCode_SelectedIndexChanged.
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbTerm WHERE fTermCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", code)
            v11DataAdapter.Fill(dt)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            If dt.Rows.Count <> 1 Then
                MsgBox("There is no Term with ID: " & code & ".", MsgBoxStyle.Exclamation, "Term")
                Exit Sub
            End If
            Dim row As DataRow = dt.Rows(0)
            txtTermCode.Text = Convert.ToString(row("fTermCode"))
            txtTermName.Text = Convert.ToString(row("fTermName"))
            ShowItem(cmbTerm, row("fTerm"))
            ShowItem(cmbHolidays, row("fHolidays"))
            ShowItem(cmbNoWeeks, row("fNoWeeks"))
            ' Convert.ToDateTime throws on a NULL date. The Catch then reports it, and the fields
            ' filled before that point keep their new values.
            dateTermStart.Value = Convert.ToDateTime(row("fStartDate"))
            dateTermEnd.Value = Convert.ToDateTime(row("fEndDate"))
            ShowItem(cmbTermDays, row("fNoDays"))
            dateMidTermStart.Value = Convert.ToDateTime(row("fMidTermDate"))
            ShowItem(cmbMidTermDays, row("fNoMidDays"))
            txtTermNote.Text = Convert.ToString(row("fNote"))
            ShowItem(cmbPromotionClass, row("fPromotionClass"))
            ShowItem(cmbDemotionClass, row("fDemotionClass"))
            dateNextTerm.Value = Convert.ToDateTime(row("fNextTermDate"))
            ShowItem(cmbTermArchive, row("fArchive"))
            ShowItem(cmbNoSubjects, row("fNoSubjects"))
            ' Reads the same fSubject_n and fSubject_n_Name columns, n 1 to 12, that cmdSave_Click
            ' writes.
            For n As Integer = 1 To 12
                ShowItem(CType(Controls.Find("cmbS" & n, True)(0), ComboBox), row("fSubject_" & n))
                Controls.Find("txtS" & n, True)(0).Text = Convert.ToString(row("fSubject_" & n & "_Name"))
            Next
            ShowItem(cmbClassCode, row("fClassCode"))
            ShowCreated(row)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Term")
        End Try
    End Sub

    ''' <summary>Who last saved the record shown, and when.</summary>
    Private Sub ShowCreated(ByVal row As DataRow)
        ' fCreatedDate feeds both pickers; fCreatedTime is not read. The insert stores the same
        ' date and time in both columns.
        txtUserID.Text = Convert.ToString(row("fUserID"))
        ' When the date is NULL the pickers are left as they were.
        If Not IsDBNull(row("fCreatedDate")) Then
            dateCreated.Value = Convert.ToDateTime(row("fCreatedDate"))
            timeCreated.Value = Convert.ToDateTime(row("fCreatedDate"))
        End If
    End Sub

    Private Sub cmdManageThisTermFees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdManageThisTermFees.Click
        Dim q As New frmTermFees
        ' termCode is set before ShowDialog, from whatever the term code box holds (empty if no
        ' term is shown); the fees form is modal.
        q.termCode = Trim(txtTermCode.Text)
        q.ShowDialog()
    End Sub

End Class
