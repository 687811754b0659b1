''' <summary>
''' Drives the record menus of frmMain for one logged-in user, with each test starting from a fresh
''' database that holds one active GMAIL record. The tests cover viewing, copying, changing,
''' deactivating, removing and re-activating it, and the password and empty-field checks along the
''' way.
''' </summary>
Public Class RecordTests
    Inherits FormTest

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the database reset and this setup run before
    ''' every test.
    ''' </summary>
    Public Sub New()
        Register("ana", "lopez", "ana", "secret")
        LogIn("ana", "secret")
        Add("gmail", "ana@gmail", "pw1", "gmail.com")
    End Sub

    'Changes the first Active record on the Edit tab and saves it.
    Private Sub Change(login As String, deactivate As Boolean)
        ' Index 0 is the first row of Active. Both radio buttons are set so the Deactivate choice
        ' is unambiguous before saving.
        SelectRecord(frmMain.ListView1, 0)
        frmMain.ChangeToolStripMenuItem.PerformClick()
        frmMain.txtEditLogin.Text = login
        frmMain.rdbYes.Checked = deactivate
        frmMain.rdbNo.Checked = Not deactivate
        frmMain.toolEditSave.PerformClick()
    End Sub

    <Fact>
    Public Sub AddShowsTheRecordInActive()
        ' Login and password show as XXXXX in the list; the service is upper case, as stored by
        ' frmAdd.
        Assert.Equal({"GMAIL|XXXXX|XXXXX|gmail.com"}, Texts(frmMain.ListView1))
    End Sub

    <Fact>
    Public Sub ViewShowsTheRecordAndCopiesItsPassword()
        SelectRecord(frmMain.ListView1, 0)
        Raise(frmMain.ListView1, "OnDoubleClick")
        Assert.Equal({"GMAIL", "ana@gmail", "pw1", "gmail.com"},
                     {frmMain.txtService.Text, frmMain.txtLogin.Text, frmMain.txtPassword.Text, frmMain.txtWebSite.Text})
        frmMain.toolCopyPassword.PerformClick()
        Assert.Equal("Password Copied", frmMain.txtInfo.Text)
        ' Relies on the system clipboard, which Copy Password fills with the stored password.
        Assert.Equal("pw1", My.Computer.Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ChangeKeepsTheRecordActive()
        ' After this second Add the test expects BANK at index 0, so Change edits the bank record
        ' and leaves GMAIL untouched.
        Add("bank", "ana1", "pw2", "")
        Change("ana2", False)
        Assert.Equal("Password Information Changed", frmMain.txtInfo.Text)
        SelectRecord(frmMain.ListView1, 0)
        Raise(frmMain.ListView1, "OnDoubleClick")
        Assert.Equal("BANK", frmMain.txtService.Text)
        Assert.Equal("ana2", frmMain.txtLogin.Text)
        Assert.Equal(2, frmMain.ListView1.Items.Count)
    End Sub

    <Fact>
    Public Sub DeactivateMovesTheRecordToDeactivated()
        Change("ana@gmail", True)
        Assert.Empty(frmMain.ListView1.Items)
        Assert.Equal({"GMAIL|XXXXX|XXXXX|gmail.com"}, Texts(frmMain.ListView2))
        ' SubItems(3) is the website column, which is shown struck out for a deactivated record.
        Assert.True(frmMain.ListView2.Items(0).SubItems(3).Font.Strikeout)
    End Sub

    <Fact>
    Public Sub RemoveDeletesAfterTheAccountPassword()
        SelectRecord(frmMain.ListView1, 0)
        ' Three modal forms are answered in order: Yes to the confirmation box, the account
        ' password in frmDeleteLogin, then OK to the box titled "Delete Information".
        Answer(Sub(box) box.DialogResult = DialogResult.Yes,
               Sub()
                   frmDeleteLogin.txtPassword.Text = "secret"
                   frmDeleteLogin.btnOK.PerformClick()
               End Sub, AddressOf OK)
        frmMain.RemoveToolStripMenuItem.PerformClick()
        Assert.Equal({"Delete Information"}, Messages)
        Assert.Empty(frmMain.ListView1.Items)
        Assert.Empty(frmMain.ListView2.Items)
    End Sub

    <Fact>
    Public Sub ReactivateBringsTheRecordBackAfterTheAccountPassword()
        Change("ana@gmail", True)
        SelectRecord(frmMain.ListView2, 0)
        Dim shownService As String = Nothing
        ' The password step opens frmReActivate as a nested dialog, which the second step answers
        ' while frmReactivateLogin is still open.
        Answer(Sub()
                   frmReactivateLogin.txtPassword.Text = "secret"
                   frmReactivateLogin.btnOK.PerformClick()
               End Sub,
               Sub()
                   shownService = frmReActivate.txtService.Text
                   frmReActivate.btnReActivate.PerformClick()
               End Sub)
        frmMain.ReactivateToolStripMenuItem.PerformClick()
        Assert.Equal("GMAIL", shownService)
        Assert.Equal({"GMAIL|XXXXX|XXXXX|gmail.com"}, Texts(frmMain.ListView1))
        Assert.Empty(frmMain.ListView2.Items)
    End Sub

    <Fact>
    Public Sub AddRefusesAnEmptyPassword()
        ' The empty password brings the "Add Password Information" message; the still-open Add
        ' form is then left with Exit.
        Add("bank", "ana1", "", "", AddressOf OK, Sub() frmAdd.btnExit.PerformClick())
        Assert.Equal({"Add Password Information"}, Messages)
        Assert.Single(frmMain.ListView1.Items)
    End Sub

    <Fact>
    Public Sub RemoveRefusesAWrongPassword()
        SelectRecord(frmMain.ListView1, 0)
        Answer(Sub(box) box.DialogResult = DialogResult.Yes,
               Sub()
                   frmDeleteLogin.txtPassword.Text = "wrong"
                   frmDeleteLogin.btnOK.PerformClick()
               End Sub, AddressOf OK)
        frmMain.RemoveToolStripMenuItem.PerformClick()
        ' Messages holds only the boxes answered with OK. The Yes box is not recorded, so the
        ' single title is the refusal from frmDeleteLogin.
        Assert.Equal({"Delete Password Record"}, Messages)
        Assert.Single(frmMain.ListView1.Items)
    End Sub

    <Fact>
    Public Sub ReactivateRefusesAWrongPassword()
        Change("ana@gmail", True)
        SelectRecord(frmMain.ListView2, 0)
        Answer(Sub()
                   frmReactivateLogin.txtPassword.Text = "wrong"
                   frmReactivateLogin.btnOK.PerformClick()
               End Sub, AddressOf OK)
        frmMain.ReactivateToolStripMenuItem.PerformClick()
        Assert.Equal({"Re-Activate"}, Messages)
        Assert.Single(frmMain.ListView2.Items)
    End Sub
End Class
