' Sets up the administration form: on load it points both connections at the application server,
' makes School the active record type, fills the drop-downs from their lookup tables and records
' the form in the user monitor. The fields adminType, tabTable, tabID, tabName, tabIDTextBox and
' tabNameTextBox are shared state describing the record type being edited, and the tab handler
' rewrites them whenever the selected tab changes. Every loader resets and refills the one shared
' v11DataSet through the shared adapter, so the loaders must run one after another. LoadOptions
' takes its source table and target combo box from LoadOption_Table and LoadOption_Field, which
' each GET_ wrapper sets just before calling it. GetUserPriv reads the user's group and then
' copies that group's privilege columns into fields.
#Region " Imports "
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Office.Interop

#End Region
Partial Public Class frmAdministration
    Inherits System.Windows.Forms.Form

#Region " FORM LOAD "
    ''' <summary>
    ''' This procedure handles the initial loading of this form.
    ''' </summary>
    Private Sub frmAdministration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connection strings must be set here because the lookups and the monitor update
        ' below reach the database straight away.
        v11Connection.ConnectionString = appServer
        LovConnection.ConnectionString = appServer

        Dock = DockStyle.Fill
        Text = "Administration [ School ]"
        ' School is the starting record type, with the same values the tab handler sets in its
        ' Else branch.
        adminType = "School"
        tabTable = "tbSchool"
        tabID = "fSchoolNumber"
        tabName = "fSchoolName"
        tabIDTextBox = txtSchoolCode
        tabNameTextBox = txtSchoolName

        'Show the values in the drop down dialogue
        GET_SCHOOLTYPE()
        ' Each loader resets the shared data set before filling it; GET_CLASSNAME also fills the
        ' promotion and demotion lists through LoadOptions.
        GET_BOARDTYPE()
        GET_FLOORTYPE()
        GET_MARKERTYPE()
        GET_WALLCOLOUR()
        GET_CLASSCODE()
        GET_CLASSNAME()
        LoadSubject()
        ' LogUserFormInMonitor has no Catch, so a database failure here raises out of the Load
        ' handler after the lists are filled.
        LogUserFormInMonitor()
        txtSchoolName.Focus()
    End Sub

    ''' <summary>
    ''' The record type in use follows the tab shown, so create and update work on its table.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Any tab other than tabClass and tabTerm falls to the School settings, so a new tab with
        ' no branch of its own would edit tbSchool.
        If TabControl1.SelectedTab Is tabClass Then
            adminType = "Class"
            tabTable = "tbClass"
            tabID = "fClassCode"
            tabName = "fClassName"
            tabIDTextBox = txtClassCode
            tabNameTextBox = txtClassName
        ElseIf TabControl1.SelectedTab Is tabTerm Then
            adminType = "Term"
            tabTable = "tbTerm"
            tabID = "fTermCode"
            tabName = "fTermName"
            tabIDTextBox = txtTermCode
            tabNameTextBox = txtTermName
            ' Class codes are read again each time the Term tab is chosen, so classes added on the
            ' Class tab show up in cmbClassCode.
            GET_CLASSCODE()
        Else
            adminType = "School"
            tabTable = "tbSchool"
            tabID = "fSchoolNumber"
            tabName = "fSchoolName"
            tabIDTextBox = txtSchoolCode
            tabNameTextBox = txtSchoolName
        End If
        ' For example, choosing the Term tab gives the title "Administration [ Term ]".
        Text = "Administration [ " & adminType & " ]"
        ' Back and Next page through the terms of the last term lookup.
        cmdBack.Visible = False
        cmdNext.Visible = False
    End Sub
#End Region

#Region " Log User Line In "
    ''' <summary>
    ''' This procedure logs the user form name in the user monitor table
    ''' </summary>
    Private Sub LogUserFormInMonitor()
        ' If no tbUserMonitor row has this fUserID, nothing is written and no error is raised.
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fOpenedForms ='Administration' WHERE fUserID = @fUserID"
        ' The update command is shared, so parameters left from earlier use are cleared before
        ' this one is added.
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", fappuserid)
        ' Finally closes the connection even when the update throws; the exception is not caught
        ' here and reaches the caller.
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub
#End Region

#Region " Get User Priv "
    ''' <summary>
    ''' This procedure retireve the user's group and previleges.
    ''' </summary>
    Public Sub GetUserPriv()
        'Reset the dataset as a precautionary measure
        v11DataSet.Reset()
        '==================================================
        ' First Check the User Group from the login table
        '==================================================
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = @fappuserid"
        ' Parameters are cleared so that only @fappuserid is sent with this query.
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", fappuserid)
        ' The data set was just reset, so this result is Tables(0).
        v11DataAdapter.Fill(v11DataSet)
        'create a Data table
        Dim v11DataTable1 As DataTable = v11DataSet.Tables(0)
        'if a value is returned, keep the user group
        If v11DataTable1.Rows.Count = 1 Then
            fusergroup = Convert.ToString(v11DataTable1.Rows(0).Item(0))
        End If
        '==================================================
        ' Get the priviledge accorded to the login
        '==================================================
        v11DataSet.Reset()
        ' Because of SELECT *, the privileges below are read by column position.
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = @fusergroup"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fusergroup", fusergroup)
        v11DataAdapter.Fill(v11DataSet)
        ' Clearing afterwards leaves the shared select command without parameters for the later
        ' queries, which set only CommandText.
        v11DataAdapter.SelectCommand.Parameters.Clear()
        'create a Data table
        Dim v11DataTable2 As DataTable = v11DataSet.Tables(0)
        'if a value is returned, keep the group's privileges
        If v11DataTable2.Rows.Count = 1 Then
            ' Columns are read by index: 0 is skipped, 1 to 21 and 25 to 27 are read, and 22 to 24
            ' are left unread. Reordering the table's columns would shift every flag. A DBNull
            ' column becomes an empty string through Convert.ToString.
            f_desc = Convert.ToString(v11DataTable2.Rows(0).Item(1))
            f_view_stud_info = Convert.ToString(v11DataTable2.Rows(0).Item(2))
            f_manage_stud_info = Convert.ToString(v11DataTable2.Rows(0).Item(3))
            f_view_stud_hist = Convert.ToString(v11DataTable2.Rows(0).Item(4))
            f_view_enroll = Convert.ToString(v11DataTable2.Rows(0).Item(5))
            f_enroll = Convert.ToString(v11DataTable2.Rows(0).Item(6))
            f_disenroll = Convert.ToString(v11DataTable2.Rows(0).Item(7))
            f_view_assess = Convert.ToString(v11DataTable2.Rows(0).Item(8))
            f_manage_assess = Convert.ToString(v11DataTable2.Rows(0).Item(9))
            f_cipher_assess = Convert.ToString(v11DataTable2.Rows(0).Item(10))
            f_report = Convert.ToString(v11DataTable2.Rows(0).Item(11))
            f_manage_school = Convert.ToString(v11DataTable2.Rows(0).Item(12))
            f_select_school = Convert.ToString(v11DataTable2.Rows(0).Item(13))
            f_manage_class = Convert.ToString(v11DataTable2.Rows(0).Item(14))
            f_manage_term = Convert.ToString(v11DataTable2.Rows(0).Item(15))
            f_gen_option = Convert.ToString(v11DataTable2.Rows(0).Item(16))
            f_aggregate = Convert.ToString(v11DataTable2.Rows(0).Item(17))
            f_grading = Convert.ToString(v11DataTable2.Rows(0).Item(18))
            f_subject = Convert.ToString(v11DataTable2.Rows(0).Item(19))
            f_users = Convert.ToString(v11DataTable2.Rows(0).Item(20))
            f_user_groups = Convert.ToString(v11DataTable2.Rows(0).Item(21))
            f_acct_view = Convert.ToString(v11DataTable2.Rows(0).Item(25))
            f_acct_manage = Convert.ToString(v11DataTable2.Rows(0).Item(26))
            f_acct_transactions = Convert.ToString(v11DataTable2.Rows(0).Item(27))
        End If

    End Sub

#End Region

#Region " LOAD OPTION "

    ''' <summary>
    ''' Callers must set LoadOption_Table and LoadOption_Field first. The table name is joined into
    ''' the SQL text because a parameter cannot name a table.
    ''' </summary>
    Private Sub LoadOptions()
        'This sub operates to load the values provided in the lookup list table
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM " & LoadOption_Table
            v11DataAdapter.Fill(v11DataSet)
            'create a Data table
            Dim v11DataTable As DataTable = v11DataSet.Tables(0)

            Dim count As Integer
            Dim x, y, z As Integer
            count = v11DataTable.Rows.Count
            ' Clearing first means repeated calls replace the items instead of adding duplicates.
            LoadOption_Field.Items.Clear()
            For x = 0 To count - 1
                LoadOption_Field.Items.Add(Convert.ToString(v11DataTable.Rows(x).Item(0)))
            Next
            ' The "< Select >" entry is added last, after all the names, not at the top of the
            ' list.
            LoadOption_Field.Items.Add("< Select >")
            ' For tbClassName, the same rows are also copied into cmbDemotionClass and
            ' cmbPromotionClass. LoadOption_Field is left pointing at cmbPromotionClass
            ' afterwards.
            If LoadOption_Table = "tbClassName" Then
                LoadOption_Field = cmbDemotionClass
                LoadOption_Field.Items.Clear()
                For y = 0 To count - 1
                    LoadOption_Field.Items.Add(Convert.ToString(v11DataTable.Rows(y).Item(0)))
                Next
                LoadOption_Field.Items.Add("< Select >")
                LoadOption_Field = cmbPromotionClass
                LoadOption_Field.Items.Clear()
                For z = 0 To count - 1
                    LoadOption_Field.Items.Add(Convert.ToString(v11DataTable.Rows(z).Item(0)))
                Next
                LoadOption_Field.Items.Add("< Select >")
            End If
        Catch myerror As Exception
            ' On failure the message is shown and the combo box may be left cleared or only partly
            ' filled.
            MsgBox(myerror.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each wrapper sets the table and the target combo box and then calls LoadOptions, so both
    ''' values must be set before that call.
    ''' </summary>
    Private Sub GET_SCHOOLTYPE()
        LoadOption_Table = "tbSchoolType"
        LoadOption_Field = cmbSchoolType
        LoadOptions()
    End Sub

    Private Sub GET_BOARDTYPE()
        LoadOption_Table = "tbBoardType"
        LoadOption_Field = cmbBoardType
        LoadOptions()
    End Sub

    Private Sub GET_FLOORTYPE()
        LoadOption_Table = "tbFloorType"
        LoadOption_Field = cmbFloorType
        LoadOptions()
    End Sub

    Private Sub GET_MARKERTYPE()
        LoadOption_Table = "tbMarkerType"
        LoadOption_Field = cmbMarkerType
        LoadOptions()
    End Sub

    Private Sub GET_WALLCOLOUR()
        LoadOption_Table = "tbWallColour"
        LoadOption_Field = cmbWallColour
        LoadOptions()
    End Sub

    ''' <summary>Fills cmbClass, and through LoadOptions the promotion and demotion lists.</summary>
    Private Sub GET_CLASSNAME()
        ' The tbClassName value is the one LoadOptions checks before copying the list to the
        ' promotion and demotion boxes.
        LoadOption_Table = "tbClassName"
        LoadOption_Field = cmbClass
        LoadOptions()
    End Sub

    ''' <summary>Fills the term's class list with the codes of tbClass.</summary>
    Private Sub GET_CLASSCODE()
        Try
            v11DataSet.Reset()
            ' Unlike LoadOptions, this list gets no "< Select >" entry.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM tbClass"
            v11DataAdapter.Fill(v11DataSet)
            cmbClassCode.Items.Clear()
            For Each row As DataRow In v11DataSet.Tables(0).Rows
                cmbClassCode.Items.Add(Convert.ToString(row.Item(0)))
            Next
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

    ''' <summary>Fills the twelve subject lists with the subject codes of tbSubject.</summary>
    Private Sub LoadSubject()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbSubject"
            v11DataAdapter.Fill(v11DataSet)
            ' The one result set fills all twelve boxes, so every subject slot offers the same
            ' codes.
            For Each subject As ComboBox In New ComboBox() {cmbS1, cmbS2, cmbS3, cmbS4, cmbS5, cmbS6, cmbS7, cmbS8, cmbS9, cmbS10, cmbS11, cmbS12}
                subject.Items.Clear()
                ' A blank first item lets a slot be left empty. For example, with three rows in
                ' tbSubject, each box holds four items: the blank and then the three codes.
                subject.Items.Add("")
                For Each row As DataRow In v11DataSet.Tables(0).Rows
                    subject.Items.Add(Convert.ToString(row.Item(0)))
                Next
            Next
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

#End Region

End Class
