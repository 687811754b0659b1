''' <summary>
''' Checks the About and Check For Updates dialogs: the version shown, and the three outcomes of
''' comparing it with a downloaded version string.
''' </summary>
Public Class HelpTests
    Inherits FormTest

    <Fact>
    Public Sub AboutShowsTheAssemblyVersion()
        Dim shownVersion As String = Nothing
        Answer(Sub()
                   shownVersion = frmAboutAllPassSafe.lblVersion.Text
                   frmAboutAllPassSafe.btnOK.PerformClick()
               End Sub)
        frmMain.AboutAllSafePassToolStripMenuItem.PerformClick()
        Assert.Equal("Version 1.0.0.1", shownVersion)
    End Sub

    'Check For Updates against a version file, and what it reports.
    Private Function CheckForUpdates(address As String) As String
        ' The setting is changed before the menu click because frmUpdate reads it while loading.
        My.Settings("UpdateAddress") = address
        Dim result As String = Nothing
        Answer(Sub()
                   result = frmUpdate.lblLatestVersion.Text & " / " & frmUpdate.lblResult.Text
                   frmUpdate.btnOK.PerformClick()
               End Sub)
        frmMain.CheckForUpdatesToolStripMenuItem.PerformClick()
        Return result
    End Function

    ''' <summary>
    ''' Writes the version with a line feed to a temporary file and returns its file URI, which
    ''' WebClient can download like a web address.
    ''' </summary>
    Private Shared Function VersionFile(version As String) As String
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, version & vbLf)
        Return New Uri(file).AbsoluteUri
    End Function

    <Fact>
    Public Sub UpdateCheckFindsANewerVersion()
        Assert.Equal("Latest version: 1.0.0.2 / An update is available.", CheckForUpdates(VersionFile("1.0.0.2")))
    End Sub

    <Fact>
    Public Sub UpdateCheckWithTheSameVersion()
        Assert.Equal("Latest version: 1.0.0.1 / AllSafePass is up to date.", CheckForUpdates(VersionFile("1.0.0.1")))
    End Sub

    <Fact>
    Public Sub UpdateCheckWithAnAddressThatCannotBeReached()
        ' Nothing is expected to answer on this loopback port, so the download fails and the label
        ' keeps its prefix, giving two spaces before the slash.
        Assert.Equal("Latest version:  / The check for updates failed.", CheckForUpdates("http://127.0.0.1:9/version.txt"))
    End Sub
End Class
