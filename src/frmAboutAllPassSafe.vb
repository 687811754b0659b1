''' <summary>
''' Shows the About dialog: on load it fills a version label from the running assembly and a fixed
''' help text that walks through the menu actions, and OK closes it.
''' </summary>
Public Class frmAboutAllPassSafe

    Private Sub frmAboutAllPassSafe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
        txtInstructions.Text = "Keep the logins and passwords of your services in one place." & vbCrLf & vbCrLf &
            "Account > New Account - Registration: create your account, then Login." & vbCrLf &
            "Add: save a service with its login, password and website." & vbCrLf &
            "Double-click a record in Active to see it and copy its login, password or website." & vbCrLf &
            "Change: select a record, change it on the Edit tab and save; Deactivate ""Yes"" moves it to Deactivated." & vbCrLf &
            "Remove: deletes the selected record after your account password." & vbCrLf &
            "Re-Activate: select a record in Deactivated; your account password brings it back to Active." & vbCrLf &
            "Log Out when you are done."
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub
End Class
