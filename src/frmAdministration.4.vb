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

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        GetUserPriv()

        locks = 0
        lock = False

        Try


            Dim ID As String

            ID = ""

            If adminType = "Class" Then
                'no action here
            Else

                Dim dt As DataTable

                v11DataSet.Reset()
                v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM " + tabTable + " WHERE " + tabName + "= '" + SqlText(Trim(tabNameTextBox.Text)) + "'"
                v11DataAdapter.Fill(v11DataSet)
                dt = v11DataSet.Tables(0)

                If dt.Rows.Count > 0 Then
                    MsgBox("This " + adminType + " has been created already.", MsgBoxStyle.Exclamation, adminType + " Exists")
                    Exit Sub
                End If

            End If

            GenerateID()

            If adminType = "School" Then

                If Trim(txtEmail.Text) <> "" AndAlso isEmailField(Trim(txtEmail.Text)) = False Then
                    MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                    txtEmail.Focus()
                    Exit Sub
                End If

                ID = Trim(txtSchoolCode.Text)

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

                ID = Trim(txtClassCode.Text)

                If f_manage_class <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub

                Else

                    txtClassCode.Text = tabIDTextBox.Text
                    txtClassName.Text = Trim(txtClassCode.Text) + "_" + Trim(cmbClass.Text) + "_" + cmbAcademicYear.Text

                    If Trim(txtClassName.Text) = "" Then
                        MsgBox("Please enter the name of the class.", MsgBoxStyle.Exclamation, "Class Name")
                        txtClassName.Focus()
                        Exit Sub
                    End If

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

                Call GetNoTermDays()

                ID = Trim(txtTermCode.Text)

                If f_manage_term <> "Yes" Then
                    MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                    Exit Sub

                Else

                    txtTermCode.Text = tabIDTextBox.Text
                    txtTermName.Text = Trim(txtTermCode.Text) + "_" + Trim(cmbTerm.Text) + "_" + className

                    If Trim(txtTermName.Text) = "" Then
                        MsgBox("Please enter the name of the term.", MsgBoxStyle.Exclamation, "Term Name")
                        txtTermName.Focus()
                        Exit Sub
                    End If

                    If Trim(cmbClassCode.Text) = "" Then
                        MsgBox("Please select the class this term belongs.", MsgBoxStyle.Exclamation, "Class")
                        cmbClassCode.Focus()
                        Exit Sub
                    End If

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

            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()

            If adminType = "School" Then

                Call SaveSchoolCrest()

            ElseIf adminType = "Class" Then

                Call SaveClassPicture()

            End If


            LogUserActivityInMonitor("Creates " + adminType)

            MsgBox(adminType + " successfully created.", MsgBoxStyle.Information, "Saved")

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
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.Message)
        End Try


    End Sub

    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

End Class
