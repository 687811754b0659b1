''' <summary>
''' Shows the installed assembly version and, on load, downloads a version string from the
''' UpdateAddress setting to report whether a newer one exists. Any failure is shown as a failed
''' check.
''' </summary>
Public Class frmUpdate

    Private Sub frmUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Compare the running version with the newest published one.
        Dim currentVersion As Version = Reflection.Assembly.GetExecutingAssembly().GetName().Version
        lblVersion.Text = "Installed version: " & currentVersion.ToString
        lblLatestVersion.Text = "Latest version: "
        Try
            ' Trim drops a trailing line break. A failed download or text that Version cannot
            ' parse jumps to the Catch, leaving "Latest version: " with no number.
            Dim latestVersion As New Version(Trim(New Net.WebClient().DownloadString(My.Settings.UpdateAddress)))
            lblLatestVersion.Text &= latestVersion.ToString
            If latestVersion > currentVersion Then
                lblResult.Text = "An update is available."
            Else
                lblResult.Text = "AllSafePass is up to date."
            End If
        Catch ex As Exception
            lblResult.Text = "The check for updates failed."
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub
End Class
