''' <summary>
''' Drives the account menus of frmMain. Each test registers and logs in through the real dialogs,
''' queuing answers with Answer before the menu click that opens them. It then checks the main
''' window, the stored users and the message box titles collected in Messages.
''' </summary>
Public Class AccountTests
    Inherits FormTest

    <Fact>
    Public Sub RegisterSavesTheAccountWithUpperCaseNames()
        Register("ana", "lopez", "ana", "secret")
        Assert.False(loginAvailable("ana"))
        Assert.Equal("ANA LOPEZ", getCurrentUser(1))
    End Sub

    <Fact>
    Public Sub LogInShowsOnlyTheUsersOwnRecords()
        Register("ana", "lopez", "ana", "secret")
        Register("bob", "ruiz", "bob", "other")
        LogIn("ana", "secret")
        Add("mail", "ana@mail", "pw1", "")
        ' Logging out and in as another user must not carry ana's record over: the list shows only
        ' the rows of the new USAN.
        frmMain.LogOutToolStripMenuItem.PerformClick()
        LogIn("bob", "other")
        Assert.Equal("Welcome: BOB RUIZ", frmMain.lblStatus.Text)
        Assert.False(frmMain.LoginToolStripMenuItem.Enabled)
        Assert.Empty(frmMain.ListView1.Items)
    End Sub

    <Fact>
    Public Sub AccountInformationChangesTheName()
        Register("ana", "lopez", "ana", "secret")
        LogIn("ana", "secret")
        Dim shownLogin As String = Nothing
        ' The step runs while frmAccountInformation is open, so the login box already holds the
        ' value read in Load.
        Answer(Sub()
                   shownLogin = frmAccountInformation.txtLogin.Text
                   frmAccountInformation.txtFirstName.Text = "maria"
                   frmAccountInformation.btnSave.PerformClick()
               End Sub)
        frmMain.AccountInformationToolStripMenuItem.PerformClick()
        Assert.Equal("ana", shownLogin)
        Assert.Equal("Welcome: MARIA LOPEZ", frmMain.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub LogOutEmptiesTheLists()
        Register("ana", "lopez", "ana", "secret")
        LogIn("ana", "secret")
        Add("mail", "ana@mail", "pw1", "")
        frmMain.LogOutToolStripMenuItem.PerformClick()
        Assert.Equal("PLEASE LOGIN FIRST", frmMain.lblStatus.Text)
        Assert.Empty(frmMain.ListView1.Items)
        Assert.Equal(0, frmMain.intUSAN)
    End Sub

    <Fact>
    Public Sub RegisterRefusesATakenLoginAndAnEmptyField()
        Register("ana", "lopez", "ana", "secret")
        ' Five steps on one registration. The taken login gives a first message, the same
        ' still-open form then gets a new login with an empty last name for a second message, and
        ' Exit closes it, so nothing new is saved.
        Answer(Sub()
                   frmRegister.txtFirstName.Text = "other"
                   frmRegister.txtLastName.Text = "person"
                   frmRegister.txtLogin.Text = "ana"
                   frmRegister.txtPassword.Text = "x"
                   frmRegister.btnSave.PerformClick()
               End Sub, AddressOf OK,
               Sub()
                   frmRegister.txtLogin.Text = "new"
                   frmRegister.txtLastName.Text = ""
                   frmRegister.btnSave.PerformClick()
               End Sub, AddressOf OK, Sub() frmRegister.btnExit.PerformClick())
        frmMain.NewAccountRegistrationToolStripMenuItem.PerformClick()
        Assert.Equal(2, Messages.Count)
        Assert.Equal("ANA LOPEZ", getCurrentUser(1))
        Assert.True(loginAvailable("new"))
    End Sub

    <Fact>
    Public Sub LogInRefusesAWrongPassword()
        Register("ana", "lopez", "ana", "secret")
        ' The wrong password brings a message box answered with OK, and the still-open login form
        ' is then closed with Exit, so intUSAN stays 0.
        LogIn("ana", "wrong", AddressOf OK, Sub() frmLogin.btnExit.PerformClick())
        Assert.Single(Messages)
        Assert.Equal(0, frmMain.intUSAN)
        Assert.Equal("PLEASE LOGIN FIRST", frmMain.lblStatus.Text)
    End Sub
End Class
