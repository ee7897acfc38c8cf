Imports System.Windows.Forms

Public Class LovTests

    ''' <summary>A new database with three terms of this year, and the signature screen that looks them up.</summary>
    Private Function SignatureScreen() As frmSignature
        TestDatabase.UseNewDatabase()
        Execute("UPDATE tbOFFICE SET f_current_AY = ?, f_current_Term = ?", "2019-2020", "One")
        For Each term As String() In {New String() {"TMC1", "Basic 1A 2019-2020"}, New String() {"TMC2", "Basic 1B 2019-2020"}, New String() {"TMC3", "Basic 2A 2019-2020"}}
            Execute("INSERT INTO tbTerm(fTermCode, fTermName, fTerm) VALUES(?, ?, ?)", term(0), term(1), "One")
        Next
        ' Both flags are set to Yes just before the form loads, so the screen starts with these
        ' rights in place.
        FenririoSchooTime.f_cipher_assess = "Yes"
        FenririoSchooTime.f_manage_term = "Yes"
        Dim form As New frmSignature
        Raise(form, "frmEmployee_Load")
        Return form
    End Function

    ''' <summary>Answers the lookup: types the search, then presses the button.</summary>
    Private Function Answer(ByVal search As String, ByVal button As String) As Action(Of Form)
        ' The returned action is handed to Raise to answer the dialog that the handler opens. The
        ' search is typed before the button is pressed, so the choice reflects it.
        Return Sub(dialog)
                   Field(Of TextBox)(dialog, "txtSearch").Text = search
                   Field(Of Button)(dialog, button).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub TheChosenTermReachesTheCallerAndCancelLeavesIt()
        Dim form As frmSignature = SignatureScreen()
        Raise(form, "cmdLookupTerm_Click", Answer("TMC2", "cmdOk"))
        Assert.Equal("TMC2", Field(Of ComboBox)(form, "cmbTermCode").Text)
        ' lov_Name is expected to carry the chosen term's name back, alongside the code placed in
        ' the combo.
        Assert.Equal("Basic 1B 2019-2020", FenririoSchooTime.lov_Name)

        ' Searching TMC3 and then cancelling must leave the earlier choice, TMC2, in place.
        Raise(form, "cmdLookupTerm_Click", Answer("TMC3", "cmdCancel"))
        Assert.Equal("TMC2", Field(Of ComboBox)(form, "cmbTermCode").Text)
    End Sub

    <Fact>
    Public Sub ASearchHandsItsMatchesToBackAndNext()
        Dim form As frmSignature = SignatureScreen()
        ' Lower-case "basic 1" matches TMC1 and TMC2 (Basic 1A and Basic 1B) but not TMC3 (Basic
        ' 2A). That gives _recNo 2 and a cache of those two codes in order.
        Raise(form, "cmdLookupTerm_Click", Answer("basic 1", "cmdOk"))
        Assert.Equal(2, FenririoSchooTime._recNo)
        Assert.Equal(New String() {"TMC1", "TMC2"}, FenririoSchooTime._studCache)
        Assert.Equal("basic 1", FenririoSchooTime._studTitle)

        ' Next is expected to step from the first cached match to the second one, TMC2.
        Raise(form, "cmdNext_Click")
        Assert.Equal("TMC2", Field(Of ComboBox)(form, "cmbTermCode").Text)
    End Sub

    <Fact>
    Public Sub ANewBankIsAddedAndChosen()
        TestDatabase.UseNewDatabase()
        ' With one bank numbered 1 already stored, the bank added through the dialog is expected
        ' to receive id 2.
        Execute("INSERT INTO tbBank(fNo, fName) VALUES(?, ?)", "1", "Agric Bank")
        Dim form As New frmEmpBank
        Raise(form, "frmRemarks_Load")
        ' Add is pressed before OK, so the new name is stored and then chosen within the same
        ' dialog.
        Raise(form, "cmdBank_Click", Sub(dialog)
                                         Field(Of TextBox)(dialog, "txtNewName").Text = "Zenith Bank"
                                         Field(Of Button)(dialog, "cmdAdd").PerformClick()
                                         Field(Of Button)(dialog, "cmdOk").PerformClick()
                                     End Sub)
        Assert.Equal("Zenith Bank", Field(Of ComboBox)(form, "cmbBank").Text)
        Assert.Equal("2", FenririoSchooTime.lov_ID)
    End Sub

End Class
