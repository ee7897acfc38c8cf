Imports System.Windows.Forms

Public Class OptionsTests

    Private Function OpenOptions(ByVal optionName As String) As frmOptions
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        Dim form As New frmOptions
        Raise(form, "frmOptions_Load")
        ' The option is picked after the load, so the form shows that option's fields before the
        ' test fills them in.
        Field(Of ComboBox)(form, "cmbSelectOption").SelectedItem = optionName
        Return form
    End Function

    <Fact>
    Public Sub AReligionIsCreatedFoundAndUpdated()
        Dim form As frmOptions = OpenOptions("Religion")
        Field(Of TextBox)(form, "txtName").Text = "Quaker"
        Raise(form, "cmdSave_Click")
        Assert.Contains(Messages, Function(m) m.Contains("Religion successfully created."))
        ' The id that the save placed in txtIDNo is kept, so Find can look up the same record
        ' later.
        Dim id As String = Field(Of TextBox)(form, "txtIDNo").Text

        Field(Of TextBox)(form, "txtName").Text = "Friends"
        Raise(form, "cmdUpdate_Click")
        Assert.Contains(Messages, Function(m) m.Contains("Religion successfully updated."))

        Field(Of TextBox)(form, "txtName").Clear()
        ' The name box is cleared and the id is restored, so whatever name Find shows must come
        ' from the stored record.
        Field(Of TextBox)(form, "txtIDNo").Text = id
        Raise(form, "cmdFind_Click")
        Assert.Equal("Friends", Field(Of TextBox)(form, "txtName").Text)
        ' The stored row is expected to keep the user signed in by OpenOptions.
        Assert.Equal("Admin", Field(Of TextBox)(form, "txtUserID").Text)
    End Sub

    <Fact>
    Public Sub ADuplicateNameIsRefused()
        Dim form As frmOptions = OpenOptions("Religion")
        Field(Of TextBox)(form, "txtName").Text = "Quaker"
        Raise(form, "cmdSave_Click")
        ' The same name is saved twice; the second save must be refused with the duplicate
        ' message.
        Raise(form, "cmdSave_Click")
        Assert.Contains(Messages, Function(m) m.Contains("This Religion has been created already."))
    End Sub

    <Fact>
    Public Sub ANewNoticeIsUpdatedInItsOwnTable()
        Dim form As frmOptions = OpenOptions("Applicant Notice")
        ' The row is inserted straight into tbNotice after the form has loaded, so the update is
        ' expected to change that table.
        Execute("INSERT INTO tbNotice(fID, fHeading) VALUES(?, ?)", "1", "Fees")
        ' With the custom-notice box checked, Update uses the notice's own id and heading boxes.
        Field(Of CheckBox)(form, "chkCustomNotice").Checked = True
        Field(Of TextBox)(form, "txtAN_ID").Text = "1"
        Field(Of TextBox)(form, "txtAN_Heading").Text = "School fees"
        Raise(form, "cmdUpdate_Click")
        Assert.Equal("School fees", Execute("SELECT fHeading FROM tbNotice WHERE fID = ?", "1"))
    End Sub

    <Fact>
    Public Sub AGradeSchemeEntryKeepsItsMinAndMax()
        Dim form As frmOptions = OpenOptions("Grade Scheme")
        ' Grade scheme ids are typed in by hand, whereas the Religion test reads its id back after
        ' saving.
        Field(Of TextBox)(form, "txtIDNo").Text = "A"
        Field(Of TextBox)(form, "txtName").Text = "Excellent"
        Field(Of TextBox)(form, "txtMin").Text = "80"
        Field(Of TextBox)(form, "txtMax").Text = "100"
        Raise(form, "cmdSave_Click")
        Assert.Contains(Messages, Function(m) m.Contains("Grade Scheme successfully created."))

        ' Min and max are cleared but the id stays, so Find must refill them from the stored row
        ' as 80 and 100.
        Field(Of TextBox)(form, "txtMin").Clear()
        Field(Of TextBox)(form, "txtMax").Clear()
        Raise(form, "cmdFind_Click")
        Assert.Equal("80", Field(Of TextBox)(form, "txtMin").Text)
        Assert.Equal("100", Field(Of TextBox)(form, "txtMax").Text)
    End Sub

End Class
