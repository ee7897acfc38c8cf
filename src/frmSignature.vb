' Lets a user attach an electronic signature image to a term code and view it again, together with
' that term's class details. On load it fills the term-code, class and alias combos through the
' shared v11DataAdapter/v11DataSet pair. Each query resets the dataset first, so that Tables(0) is
' always the latest result. Picking a term code loads the stored image and the class data.
' Clicking the picture box checks whether a tbElectronicSignature row exists; SaveSignature then
' asks for a file and either inserts the row and writes the image, or only writes the image.
' Writes need f_cipher_assess to be "Yes", which GetUserPriv refreshes from the user's group
' before each save.
Imports System.IO
Public Class frmSignature
    Public LoadOption_Table As String = ""
    Public LoadOption_Field As ComboBox

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Resets the locks/lock pair before closing, as each button handler in this form does.
        locks = 0
        lock = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills cmbAlias from tbClassAlias. Any database error is only shown in a message box, and the
    ''' combo may then be left empty.
    ''' </summary>
    Private Sub GET_CLASSALIAS()
        Try
            ' Reset drops the tables left by the previous query on the shared dataset, so
            ' Tables(0) below is this query's result.
            v11DataSet.Reset()

            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassAlias"
            v11DataAdapter.Fill(v11DataSet)
            Dim dataTable As DataTable
            Dim fetchCounter As Integer
            Dim maxCount As Integer
            dataTable = v11DataSet.Tables(0)

            maxCount = dataTable.Rows.Count()
            cmbAlias.Items.Clear()
            For fetchCounter = 0 To maxCount - 1
                cmbAlias.Items.Add(Convert.ToString(dataTable.Rows(fetchCounter).Item(0)))
            Next
            ' A trailing blank item lets the user clear the selection; the same pattern is used
            ' for the term-code and class combos.
            cmbAlias.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters here: the connection strings must be set before any query runs.
    ''' GetCurrentAYnTerm must also run before LOAD_TERMCODE, which filters on curAY and curTerm.
    ''' GetCurrentAYnTerm has no Try, so its errors escape from Load.
    ''' </summary>
    Private Sub frmEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Dock = DockStyle.Fill

        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        GetCurrentAYnTerm()

        LOAD_TERMCODE()
        GET_CLASSNAME()
        GET_CLASSALIAS()
    End Sub

    Private curAY As String
    Private curTerm As String
    ''' <summary>
    ''' Takes the current academic year and term from the first row of tbOFFICE. An empty table
    ''' makes Rows(0) throw.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet)
        Dim oDT As DataTable = v11DataSet.Tables(0)
        curAY = Convert.ToString(oDT.Rows(0).Item(0))
        curTerm = Convert.ToString(oDT.Rows(0).Item(1))
    End Sub

    ''' <summary>
    ''' Lists only term codes whose fTerm equals curTerm and whose fTermName ends with curAY. The
    ''' pattern has a leading "%" only, so curAY "AY1" gives "%AY1", which matches "Term AY1" but
    ''' not "AY1 Term".
    ''' </summary>
    Private Sub LOAD_TERMCODE()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm=? and fTermName like ?"
            ' OleDb binds "?" placeholders by position and ignores the parameter names, so the
            ' parameters must be added in the same order as the placeholders.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", If(curTerm, ""))
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", "%" & curAY)
            v11DataAdapter.Fill(v11DataSet)
            Dim dataTable As DataTable
            Dim fetchCounter As Integer
            Dim maxCount As Integer
            dataTable = v11DataSet.Tables(0)
            maxCount = dataTable.Rows.Count()
            cmbTermCode.Items.Clear()
            For fetchCounter = 0 To maxCount - 1
                cmbTermCode.Items.Add(Convert.ToString(dataTable.Rows(fetchCounter).Item(0)))
            Next
            cmbTermCode.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Records the current activity for fappuserid on the shared connection. Finally closes the
    ''' connection even when the update fails, but the exception still reaches the caller.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity =? WHERE fUserID = ?"
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("?", If(activity, ""))
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("?", If(fappuserid, ""))
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs in this order: refresh privileges, log the activity, check the fields, pick a file,
    ''' then write. The term code and headmaster must be non-blank after trimming. The class master
    ''' is not trimmed, so a value of spaces passes.
    ''' </summary>
    Private Sub SaveSignature(ByVal isNew As Boolean)
        GetUserPriv()
        LogUserActivityInMonitor("Upload Electronic Signatures Photo")

        locks = 0
        lock = False

        If Trim(cmbTermCode.Text) = "" OrElse Trim(txtHeadMaster.Text) = "" OrElse txtClassMaster.Text = "" Then
            MsgBox("Please provide all information to proceed.", MsgBoxStyle.Exclamation, "Electronic Signagure")
            Exit Sub
        End If

        ' If the dialog is cancelled, the image already in the picture box is still written below.
        OpenPictureDialog.FileName = ""
        OpenPictureDialog.Title = "Select electronic signature"
        OpenPictureDialog.Filter = "Image file (*.jpg, *.bmp, *.png) | *.jpg; *.bmp; *.png| All files (*.*) | *.*"
        If OpenPictureDialog.ShowDialog() <> DialogResult.Cancel Then
            ' The previous image is disposed only after the box holds the new one, so the box
            ' never shows a disposed image. Image.FromFile keeps the file open while the image is
            ' alive.
            Dim oldImage As System.Drawing.Image = picElectronicSign.Image
            picElectronicSign.Image = System.Drawing.Image.FromFile(OpenPictureDialog.FileName)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
        ' A new term code first gets a row that holds only fTermCode; UpdatePicture then fills the
        ' image column. For an existing row, only the update runs.
        If isNew = True Then
            SaveElectronicDetails()
            UpdatePicture()
        Else
            UpdatePicture()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the tbElectronicSignature row for the selected term code on the shared connection.
    ''' It needs the cipher privilege, just as UpdatePicture does.
    ''' </summary>
    Private Sub SaveElectronicDetails()
        Try
            If f_cipher_assess <> "Yes" Then
                MsgBox("You have no (cipher) privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
            v11DataAdapter.InsertCommand.Parameters.Clear()
            v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbElectronicSignature(fTermCode) VALUES(?)"
            v11DataAdapter.InsertCommand.Parameters.AddWithValue("?", cmbTermCode.Text)
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
        Catch ex As Exception
            ' Closes the shared connection if the insert failed after Open, so later users of
            ' v11Connection can open it again.
            If v11Connection.State() = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Electronic Details")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the picture box image into the fElectronicSignature column of the row for the trimmed
    ''' term code. It uses its own connection rather than the shared one.
    ''' </summary>
    Private Sub UpdatePicture()
        If f_cipher_assess <> "Yes" Then
            MsgBox("You have no (cipher) privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            Dim cnnx As New OleDb.OleDbConnection

            cnnx.ConnectionString = appServer

            Dim ms As New System.IO.MemoryStream
            Dim arrImage() As Byte
            Dim strPhotoBind As String


            If Not IsNothing(picElectronicSign.Image) Then
                ' Saves the image in its RawFormat, which for an image loaded from a file is that
                ' file's format, so the stored bytes keep the original encoding.
                picElectronicSign.Image.Save(ms, picElectronicSign.Image.RawFormat)
                arrImage = ms.ToArray()
                strPhotoBind = "?"
            Else
                ' With no image, the SQL gets the literal NULL instead of a placeholder. Only the
                ' term-code parameter is then bound, so the placeholder and parameter counts still
                ' match: with an image the parameters are [bytes, term code]; without one, only
                ' [term code].
                arrImage = Nothing
                strPhotoBind = "NULL"
            End If

            Dim cmdx As New OleDb.OleDbCommand
            cmdx.Connection = cnnx
            cmdx.CommandText = "update tbElectronicSignature set fElectronicSignature =" & strPhotoBind & " where fTermCode=?"

            If strPhotoBind = "?" Then
                ' The binary parameter is added first because its placeholder comes before
                ' fTermCode=? in the SQL text.
                cmdx.Parameters.Add(strPhotoBind, OleDb.OleDbType.Binary).Value = arrImage
            End If
            cmdx.Parameters.AddWithValue("?", Trim(cmbTermCode.Text))

            cnnx.Open()
            Try
                cmdx.ExecuteNonQuery()
            Finally
                cnnx.Close()
            End Try
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "Update Picture")
        End Try
    End Sub

    ''' <summary>
    ''' Fills cmbClass from tbClassName, using the same reset, fill and blank-item pattern as
    ''' GET_CLASSALIAS.
    ''' </summary>
    Private Sub GET_CLASSNAME()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassName"
            v11DataAdapter.Fill(v11DataSet)
            Dim dataTable As DataTable
            Dim fetchCounter As Integer
            Dim maxCount As Integer
            dataTable = v11DataSet.Tables(0)

            maxCount = dataTable.Rows.Count()
            cmbClass.Items.Clear()
            For fetchCounter = 0 To maxCount - 1
                cmbClass.Items.Add(Convert.ToString(dataTable.Rows(fetchCounter).Item(0)))
            Next
            cmbClass.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resolves the user's group, then that group's flags. Each step applies only when exactly one
    ''' row matches; otherwise fusergroup or the flags keep their earlier values. There is no Try
    ''' here, so errors go to the caller.
    ''' </summary>
    Public Sub GetUserPriv()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", If(fappuserid, ""))
        v11DataAdapter.Fill(v11DataSet)
        Dim oDT As DataTable = v11DataSet.Tables(0)

        If oDT.Rows.Count = 1 Then
            fusergroup = Convert.ToString(oDT.Rows(0).Item(0))
        End If
        ' SELECT * is read by column position, so the column order of tbApplicationUserGroups
        ' decides which flag gets which value. Columns 22 to 24 are not read.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", If(fusergroup, ""))
        v11DataAdapter.Fill(v11DataSet)
        Dim oDTP As DataTable = v11DataSet.Tables(0)

        If oDTP.Rows.Count = 1 Then
            f_desc = Convert.ToString(oDTP.Rows(0).Item(1))
            f_view_stud_info = Convert.ToString(oDTP.Rows(0).Item(2))
            f_manage_stud_info = Convert.ToString(oDTP.Rows(0).Item(3))
            f_view_stud_hist = Convert.ToString(oDTP.Rows(0).Item(4))
            f_view_enroll = Convert.ToString(oDTP.Rows(0).Item(5))
            f_enroll = Convert.ToString(oDTP.Rows(0).Item(6))
            f_disenroll = Convert.ToString(oDTP.Rows(0).Item(7))
            f_view_assess = Convert.ToString(oDTP.Rows(0).Item(8))
            f_manage_assess = Convert.ToString(oDTP.Rows(0).Item(9))
            f_cipher_assess = Convert.ToString(oDTP.Rows(0).Item(10))
            f_report = Convert.ToString(oDTP.Rows(0).Item(11))
            f_manage_school = Convert.ToString(oDTP.Rows(0).Item(12))
            f_select_school = Convert.ToString(oDTP.Rows(0).Item(13))
            f_manage_class = Convert.ToString(oDTP.Rows(0).Item(14))
            f_manage_term = Convert.ToString(oDTP.Rows(0).Item(15))
            f_gen_option = Convert.ToString(oDTP.Rows(0).Item(16))
            f_aggregate = Convert.ToString(oDTP.Rows(0).Item(17))
            f_grading = Convert.ToString(oDTP.Rows(0).Item(18))
            f_subject = Convert.ToString(oDTP.Rows(0).Item(19))
            f_users = Convert.ToString(oDTP.Rows(0).Item(20))
            f_user_groups = Convert.ToString(oDTP.Rows(0).Item(21))
            f_acct_view = Convert.ToString(oDTP.Rows(0).Item(25))
            f_acct_manage = Convert.ToString(oDTP.Rows(0).Item(26))
            f_acct_transactions = Convert.ToString(oDTP.Rows(0).Item(27))
        End If

    End Sub

    ''' <summary>
    ''' The index into _studCache that Next and Back show. -1 means nothing has been shown yet, so
    ''' the first Next gives index 0.
    ''' </summary>
    Private _n_checker As Integer = -1
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        locks = 0
        lock = False
        Try
            ' Navigation is guarded by f_manage_term, whereas the lookup and selection handlers
            ' use f_cipher_assess.
            If f_manage_term <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
            ' Wraps forward. With _recNo = 3 the index goes 0, 1, 2, then back to 0; the label
            ' shows index + 1.
            If _n_checker = _recNo - 1 Then _n_checker = -1
            _n_checker += 1
            lblCur.Text = "Electronic Signature [ Record :: " & _n_checker + 1 & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"
            cmbTermCode.Text = _studCache(_n_checker)
            FIND_ELECTRONICSIGNATURE(cmbTermCode.Text)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmbTermCode.Focus()
        End Try
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        locks = 0
        lock = False
        Try
            If f_manage_term <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
            ' Wraps backward. With _recNo = 3 and the index at 0, it is set to 3 and then
            ' decremented to 2, so the label reads "3 of 3".
            If _n_checker < 1 Then _n_checker = _recNo
            _n_checker -= 1
            lblCur.Text = "Electronic Signature [ Record :: " & _n_checker + 1 & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"
            cmbTermCode.Text = _studCache(_n_checker)
            FIND_ELECTRONICSIGNATURE(cmbTermCode.Text)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmdLookupTerm.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the image stored for the trimmed cmbTermCode text, using its own connection, and reads
    ''' only the first matching row. A missing row or a NULL column leaves the picture box
    ''' unchanged; the selection handler clears it beforehand.
    ''' </summary>
    Private Sub FIND_ELECTRONICSIGNATURE(ByVal tc As String)
        Try
            Dim conn As New OleDb.OleDbConnection
            Dim bytData() As Byte
            conn.ConnectionString = appServer
            conn.Open()
            Try
            Dim m_strSQL As String
            Dim ms As New System.IO.MemoryStream
            m_strSQL = "SELECT fElectronicSignature FROM tbElectronicSignature  WHERE fTermCode=?"
            Dim dbAdapater As New OleDb.OleDbDataAdapter(m_strSQL, conn)
            dbAdapater.SelectCommand.Parameters.AddWithValue("?", Trim(cmbTermCode.Text))
            Dim dTable As New DataTable
            dbAdapater.Fill(dTable)
            If dTable.Rows.Count > 0 Then
                If Not (IsDBNull(dTable.Rows(0)!fElectronicSignature)) Then
                    bytData = dTable.Rows(0)!fElectronicSignature
                    ' Copies the blob into a memory stream so that Image.FromStream can decode it;
                    ' GDI+ needs that stream for the life of the image.
                    For Each b As Byte In bytData
                        ms.WriteByte(b)
                    Next
                    picElectronicSign.Image = Image.FromStream(ms)
                End If
            End If
            Finally
                conn.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Electronic Signature")
        End Try
    End Sub

    ''' <summary>
    ''' The existence check decides whether SaveSignature inserts before updating. Any exception
    ''' from the save chain, including the privilege lookup and activity logging, ends in this
    ''' generic message.
    ''' </summary>
    Private Sub picElectronicSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picElectronicSign.Click
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbElectronicSignature WHERE fTermCode =?"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", Trim(cmbTermCode.Text))
            v11DataAdapter.Fill(v11DataSet)

            Dim oDTP As DataTable
            Dim isNew As Boolean = False
            oDTP = v11DataSet.Tables(0)
            If oDTP.Rows.Count < 1 Then
                isNew = True
                SaveSignature(isNew)
            Else
                isNew = False
                SaveSignature(isNew)
            End If
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Select Signature")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the navigation state, then sets the lov_* values before showing me_LOV. After OK, the
    ''' chosen value is read from lov_ID.
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        locks = 0
        lock = False
        If f_cipher_assess <> "Yes" Then
            MsgBox("You have no (cipher) privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        cmdBack.Visible = False
        cmdNext.Visible = False
        lblCur.Text = ""
        _recNo = 0
        _n_checker = 0

        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim lovForm As me_LOV
        lovForm = New me_LOV
        If lovForm.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The chosen ID is added to the combo if it is not already there, so that setting Text
        ' below can match an item.
        If cmbTermCode.Items.Contains(lov_ID) Then
        Else
            cmbTermCode.Items.Add(lov_ID)
        End If
        ' Setting Text to an item's text selects that item, which raises SelectedIndexChanged and
        ' so loads the signature and class details.
        cmbTermCode.Text = lov_ID
        ' _recNo was zeroed above, so the navigation buttons reappear only if it is above zero
        ' after the dialog.
        If _recNo > 0 Then
            cmdNext.Visible = True
            cmdBack.Visible = True
            cmbTermCode.Text = lov_ID
        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
            cmbTermCode.Text = lov_ID
        End If
    End Sub

    ''' <summary>
    ''' Clears the picture first, so a term without a stored image, or a user without the privilege,
    ''' sees an empty box rather than the previous term's signature.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        locks = 0
        lock = False
        picElectronicSign.Image = Nothing
        If f_cipher_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            FIND_ELECTRONICSIGNATURE(cmbTermCode.Text)
            GetClassTermCordinator()
        Catch ex As Exception
            ' Closes the shared connection if a failure left it open.
            If v11Connection.State() = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Term Code")
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the term to get its class code, then looks up that class. Each lookup fills its
    ''' fields only when exactly one row matches; otherwise it falls back to now and blanks. An
    ''' unknown term leaves classCode empty, and the class query then runs with "" as its key.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        Dim classCode As String = ""
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet)
        Dim oDTP As DataTable = v11DataSet.Tables(0)
        Dim dTableRows As Integer = oDTP.Rows.Count
        If dTableRows = 1 Then
            classCode = Convert.ToString(oDTP.Rows(0).Item(0))
            ' A NULL start date makes Convert.ToDateTime throw; the exception reaches the catch in
            ' cmbTermCode_SelectedIndexChanged.
            dateStartTerm.Value = Convert.ToDateTime(oDTP.Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString(oDTP.Rows(0).Item(2))

        Else
            dateStartTerm.Value = Now
            cmbTerm.Text = ""

        End If
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fClassMaster,fAcademicYear,fAlias FROM tbClass WHERE fClassCode=?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", classCode)
        v11DataAdapter.Fill(v11DataSet)
        Dim oDTC As DataTable = v11DataSet.Tables(0)
        Dim dTableClassRows As Integer = oDTC.Rows.Count
        If dTableClassRows = 1 Then
            cmbClass.Text = Convert.ToString(oDTC.Rows(0).Item(0))
            txtClassMaster.Text = Convert.ToString(oDTC.Rows(0).Item(1))
            cmbAcademicYear.Text = Convert.ToString(oDTC.Rows(0).Item(2))
            cmbAlias.Text = Convert.ToString(oDTC.Rows(0).Item(3))
        Else
            cmbClass.Text = ""
            txtClassMaster.Text = ""
            cmbAcademicYear.Text = ""
            cmbAlias.Text = ""
        End If
        ' The headmaster field is always set from headee, whether or not the lookups matched.
        txtHeadMaster.Text = headee
    End Sub

    ''' <summary>
    ''' Shows the term name that GetClassTermCordinator put in cmbTerm.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        MsgBox(cmbTerm.Text, MsgBoxStyle.Information, "Term")
    End Sub
End Class
