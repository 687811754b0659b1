''' <summary>
''' Checks the state of a new main window before any login: the status text and which menu items are
''' enabled.
''' </summary>
Public Class MainTests
    Inherits FormTest

    <Fact>
    Public Sub StartsWithNobodyLoggedIn()
        Assert.Equal("PLEASE LOGIN FIRST", frmMain.lblStatus.Text)
        Assert.False(frmMain.AddToolStripMenuItem.Enabled)
        Assert.False(frmMain.LogOutToolStripMenuItem.Enabled)
        Assert.True(frmMain.LoginToolStripMenuItem.Enabled)
    End Sub
End Class
