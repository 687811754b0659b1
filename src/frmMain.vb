Imports System.Data.OleDb

Public Class frmMain

    'Declare Instance Variable to insert Login information
    Public intUSAN As Integer = 0

    'Declare and Instance Variable to delete information.
    Public boolDelete As Boolean

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        'Close Form when clicking.
        Me.Close()
    End Sub


    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Load  ListView1 and ListView2
        Call Load_ListView1()
        Call Load_ListView2()
    End Sub

    'ListView to show Active password Information
    Public Sub Load_ListView1()
        'Check if user has an ID to Login
        If intUSAN <> 0 Then
            'Enable Menu.
            AddToolStripMenuItem.Enabled = True
            ChangeToolStripMenuItem.Enabled = True
            RemoveToolStripMenuItem.Enabled = True
            ListView1.Enabled = True
            LoginToolStripMenuItem.Enabled = False
            LogOutToolStripMenuItem.Enabled = True
            tstStatus.Enabled = True
            AccountInformationToolStripMenuItem.Enabled = True
            toolCopyLogin.Enabled = False
            toolCopyPassword.Enabled = False
            toolCopyWebsite.Enabled = False

            'Declare variables to work with database.
            Dim data As New DataSet
            Dim adapter As OleDbDataAdapter
            Dim command As String
            Dim Conexion As New OleDbConnection

            'Create connection with database.
            Conexion.ConnectionString = AccessConnectionString

            'Declare array for populate ListView
            Dim row(3) As String

            'Disable Menu.
            ChangeToolStripMenuItem.Enabled = False
            RemoveToolStripMenuItem.Enabled = False
            ViewToolStripMenuItem.Enabled = False

            'Clear ListView.
            ListView1.Items.Clear()
            ListView1.GridLines = True


            'Create Query to Search information in database
            'Users can have more than one password for the same site
            command = (" SELECT * FROM Tab_Notes_Header Where USAN = " & intUSAN & " ORDER BY Type_Of_Notes ASC")

            'Open connection with database.
            Conexion.Open()
            adapter = New OleDbDataAdapter(command, Conexion)

            'Declare array to fill ListView
            adapter.Fill(data)

            'Close connection with database.
            Conexion.Close()
            For i As Integer = 0 To data.Tables(0).Rows.Count - 1

                'Fill the array with Query information :)
                row(0) = data.Tables(0).Rows(i).Item(3).ToString
                row(1) = data.Tables(0).Rows(i).Item(2).ToString
                row(1) = "XXXXX"
                row(2) = "XXXXX"
                row(3) = data.Tables(0).Rows(i).Item(1).ToString

                'Users wanted to erase or deactivate information from listview
                'We need to filter information so active users can't see information of the ones
                'that aren't active (date closed of notes is empty.
                If data.Tables(0).Rows(i).Item(4).ToString = "" Then
                    'Fill the ListView with the row array
                    Dim itm As New ListViewItem(row)
                    itm.Tag = data.Tables(0).Rows(i).Item(0).ToString
                    ListView1.Items.Add(itm)

                End If

            Next
            Call boldCaseListview(ListView1)
            lblStatus.Text = "Welcome: " & getCurrentUser(intUSAN)

            data = Nothing
            adapter = Nothing
            Conexion = Nothing


        Else

            ListView1.Items.Clear()
            lblStatus.Text = "PLEASE LOGIN FIRST"
            Call boldCaseListview(ListView1)
            LogOutToolStripMenuItem.Enabled = False
            AddToolStripMenuItem.Enabled = False
            ListView1.Enabled = False
            ReactivateToolStripMenuItem.Enabled = False
            tstStatus.Enabled = False
            AccountInformationToolStripMenuItem.Enabled = False
            LoginToolStripMenuItem.Enabled = True
            tabWelcome.Enabled = False
            toolCopyLogin.Enabled = False
            toolCopyPassword.Enabled = False
            toolCopyWebsite.Enabled = False

        End If
    End Sub


    'ListView to show Deactivated password Information
    Public Sub Load_ListView2()

        If intUSAN <> 0 Then

            AddToolStripMenuItem.Enabled = True
            ChangeToolStripMenuItem.Enabled = True
            RemoveToolStripMenuItem.Enabled = True
            ListView2.Enabled = True
            LogOutToolStripMenuItem.Enabled = True
            tstStatus.Enabled = True
            AccountInformationToolStripMenuItem.Enabled = True
            LoginToolStripMenuItem.Enabled = False
            toolCopyLogin.Enabled = False
            toolCopyPassword.Enabled = False
            toolCopyWebsite.Enabled = False

            'Declare variables to work with database.
            Dim data As New DataSet
            Dim adapter As OleDbDataAdapter
            Dim command As String
            Dim Conexion As New OleDbConnection

            'Create connection with database.
            Conexion.ConnectionString = AccessConnectionString

            'Declare array for populate ListView
            Dim row(3) As String

            'Disable Menu
            ChangeToolStripMenuItem.Enabled = False
            RemoveToolStripMenuItem.Enabled = False
            ViewToolStripMenuItem.Enabled = False

            'Clear ListView
            ListView2.Items.Clear()
            ListView2.GridLines = True


            'Create Query to Search information in database.
            'Users can have more than one password for the same site
            command = (" SELECT * FROM Tab_Notes_Header Where USAN = " & intUSAN & " ORDER BY Type_Of_Notes ASC")

            'Open connection with database.
            Conexion.Open()
            adapter = New OleDbDataAdapter(command, Conexion)

            'Declare array to fill ListView
            adapter.Fill(data)

            'Close connection with database.
            Conexion.Close()
            For i As Integer = 0 To data.Tables(0).Rows.Count - 1

                'Fill the array with Query information :)
                row(0) = data.Tables(0).Rows(i).Item(3).ToString
                row(1) = data.Tables(0).Rows(i).Item(2).ToString
                row(1) = "XXXXX"
                row(2) = "XXXXX"
                row(3) = data.Tables(0).Rows(i).Item(1).ToString

                'Only deactivated information is shown here
                '(date closed of notes is not empty).
                If data.Tables(0).Rows(i).Item(4).ToString <> "" Then
                    'Fill the ListView with the row array
                    Dim itm As New ListViewItem(row)
                    itm.Tag = data.Tables(0).Rows(i).Item(0).ToString
                    ListView2.Items.Add(itm)

                End If

            Next
            Call StrikeOutCaseListview(ListView2)
            lblStatus.Text = "Welcome: " & getCurrentUser(intUSAN)

            data = Nothing
            adapter = Nothing
            Conexion = Nothing

        Else

            ListView2.Items.Clear()
            lblStatus.Text = "PLEASE LOGIN FIRST"
            Call boldCaseListview(ListView2)
            LogOutToolStripMenuItem.Enabled = False
            AddToolStripMenuItem.Enabled = False
            ListView2.Enabled = False
            ReactivateToolStripMenuItem.Enabled = False
            tstStatus.Enabled = False
            AccountInformationToolStripMenuItem.Enabled = False
            LoginToolStripMenuItem.Enabled = True
            tabWelcome.Enabled = False
            lblDateOfNote.Text = ""
            toolCopyLogin.Enabled = False
            toolCopyPassword.Enabled = False
            toolCopyWebsite.Enabled = False

        End If

    End Sub


    'Show Form frmAdd - Add information to Database
    Private Sub AddToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddToolStripMenuItem.Click
        'Show form.
        'Call form frmAdd from frmMain to insert information to database
        frmAdd.intUSAN = intUSAN
        frmAdd.ShowDialog()
        tabWelcome.Enabled = False
        tabWelcome.SelectedIndex = 0

        'Refresh Information of ListView
        Call Load_ListView1()
        Call Load_ListView2()

    End Sub

    Private Sub RemoveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveToolStripMenuItem.Click
        'Declare variables to work with database
        Dim data As New DataSet
        Dim adapter As OleDbDataAdapter
        Dim command As String
        Dim Conexion As New OleDbConnection

        'Create connection with database
        Conexion.ConnectionString = AccessConnectionString

        'Check if user really really want to delete Password information.
        'boolDelete is a global variable
        Dim intNSAN As String = ListView1.FocusedItem.Tag

        '*********************************************
        'Delete Password Information


        Dim response = MessageBox.Show("Are you sure want to Delete?", "Delete Password Record",
            MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If response = DialogResult.Yes Then

            'Show Confirmation dialogbox
            'Users needs to write the Password of their Login to check if that account is from them
            frmDeleteLogin.intUSAN = intUSAN
            frmDeleteLogin.ShowDialog()

            If boolDelete = True Then

                'Open connection with database
                Conexion.Open()

                'Create Query to delete record from database
                command = ("DELETE FROM Tab_Notes_Header Where NSAN = " & intNSAN)
                adapter = New OleDbDataAdapter(command, Conexion)

                'Delete record from database
                adapter.Fill(data)

                'Close connection
                Conexion.Close()
                'Show message that record already was deleted.
                MsgBox("Deleted!", MsgBoxStyle.OkOnly, "Delete Information")

            End If
            Call Load_ListView1()
            Call Load_ListView2()

        Else
            Exit Sub
        End If

    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        'Enabled menu
        ChangeToolStripMenuItem.Enabled = True
        RemoveToolStripMenuItem.Enabled = True
        ViewToolStripMenuItem.Enabled = True
        tabInformation2.Enabled = False
        tabInformation2.SelectedIndex = 0
        tabWelcome.Enabled = False
        tabWelcome.SelectedIndex = 0
        toolCopyLogin.Enabled = False
        toolCopyPassword.Enabled = False
        toolCopyWebsite.Enabled = False
        txtInfo.Visible = False
        ReactivateToolStripMenuItem.Enabled = False

        'Clear Textbox information
        txtEditLogin.Clear()
        txtEditPassword.Clear()
        txtEditService.Clear()
        txtEditSite.Clear()
        txtLogin.Clear()
        txtPassword.Clear()
        txtService.Clear()
        txtWebSite.Clear()
        lblDateOfNote.Text = ""
    End Sub

    Private Sub ChangeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeToolStripMenuItem.Click

        'Check if user has general ID to Login
        frmEditLogin.intUSAN = intUSAN

        'Check if password has specific ID to change
        frmEditLogin.intNSAN = ListView1.FocusedItem.Tag.ToString
        'Enabled menu
        tabWelcome.Enabled = True
        tabWelcome.SelectedIndex = 1

        ChangeToolStripMenuItem.Enabled = False
        RemoveToolStripMenuItem.Enabled = False
        toolEditSave.Enabled = True

        'Load Password record to change information
        loadEditRecord(ListView1.FocusedItem.Tag.ToString)


    End Sub

    Private Sub ViewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewToolStripMenuItem.Click
        'Enabled Menu
        tabInformation2.Enabled = True
        tabInformation2.SelectedIndex = 1
        tabWelcome.Enabled = False
        tabWelcome.SelectedIndex = 0

        toolCopyLogin.Enabled = True
        toolCopyPassword.Enabled = True
        toolCopyWebsite.Enabled = True
        toolEditSave.Enabled = False

        txtInfo.Visible = False
        ChangeToolStripMenuItem.Enabled = False
        RemoveToolStripMenuItem.Enabled = False

        'Clear Textbox information
        txtEditLogin.Clear()
        txtEditPassword.Clear()
        txtEditService.Clear()
        txtEditSite.Clear()
        txtLogin.Clear()
        txtPassword.Clear()
        txtService.Clear()
        txtWebSite.Clear()


        'Load record to see information
        viewRecord(ListView1.FocusedItem.Tag.ToString)

    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick

        'User can just Double Click to open record info
        ViewToolStripMenuItem_Click(sender, e)

    End Sub

    Private Sub LogOutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogOutToolStripMenuItem.Click

        'Disable menu
        LogOutToolStripMenuItem.Enabled = False
        AddToolStripMenuItem.Enabled = False
        ListView1.Enabled = False
        ReactivateToolStripMenuItem.Enabled = False
        tstStatus.Enabled = False
        AccountInformationToolStripMenuItem.Enabled = False
        LoginToolStripMenuItem.Enabled = True

        toolCopyLogin.Enabled = False
        toolCopyPassword.Enabled = False
        toolCopyWebsite.Enabled = False
        ChangeToolStripMenuItem.Enabled = False
        RemoveToolStripMenuItem.Enabled = False
        ViewToolStripMenuItem.Enabled = False
        tabWelcome.Enabled = False
        tabWelcome.SelectedIndex = 0
        tabInformation2.Enabled = False
        tabInformation2.SelectedIndex = 0
        'Clear User Login information.
        intUSAN = 0
        'Clear Listview information
        Call Load_ListView1()
        Call Load_ListView2()

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs)
        'Log Out.
        LogOutToolStripMenuItem_Click(sender, e)

    End Sub

    Private Sub ExitToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        'Exit Application.
        Me.Close()
    End Sub

    'Registration button
    Private Sub NewAccountRegistrationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewAccountRegistrationToolStripMenuItem.Click
        'Open Registration Form

        frmRegister.ShowDialog()


    End Sub

    Private Sub ReactivateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReactivateToolStripMenuItem.Click

        'Check if user has a general ID to use this operation
        frmReactivateLogin.intUSAN = intUSAN

        'Check if Password Information has ID to modified operation.
        frmReActivate.intNSAN = ListView2.FocusedItem.Tag.ToString

        'Call Form frmReactivateLogin to confirm the reactivation.
        frmReactivateLogin.ShowDialog()

        'Refresh Listview
        Call Load_ListView1()
        Call Load_ListView2()

    End Sub

    Private Sub AccountInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountInformationToolStripMenuItem.Click

        'Open Form for Account Information
        frmAccountInformation.intUSAN = intUSAN
        frmAccountInformation.ShowDialog()

        'Refresh Listview
        Call Load_ListView1()
        Call Load_ListView2()
    End Sub

    Private Sub AccountInformationToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AccountInformationToolStripMenuItem1.Click
        'Acount Information
        AccountInformationToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub LoginToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginToolStripMenuItem.Click
        'Show Login Form
        frmLogin.ShowDialog()

        'Refresh Listview
        Call Load_ListView1()
        Call Load_ListView2()
    End Sub

    Private Sub AboutAllSafePassToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutAllSafePassToolStripMenuItem.Click
        'Show About AllSafePass Form with instructions and development creations
        frmAboutAllPassSafe.ShowDialog()
    End Sub

    Public Sub viewRecord(intNSAN As Integer)
        'Declare variables to work with database
        Dim data As New DataSet
        Dim adapter As OleDbDataAdapter
        Dim command As String
        Dim Conexion As New OleDbConnection

        'Create connection with database
        Conexion.ConnectionString = AccessConnectionString

        'Create Query to Search information in database
        command = (" SELECT * FROM Tab_Notes_Header WHERE NSAN = " & intNSAN)

        'Open connection with database.
        Conexion.Open()
        adapter = New OleDbDataAdapter(command, Conexion)

        'Declare array to fill ListView
        adapter.Fill(data)

        'Close connection with database.
        Conexion.Close()
        For i As Integer = 0 To data.Tables(0).Rows.Count - 1

            'Fill Textbox to populate information to user.
            txtService.Text = data.Tables(0).Rows(i).Item(3).ToString
            txtLogin.Text = data.Tables(0).Rows(i).Item(6).ToString
            txtPassword.Text = data.Tables(0).Rows(i).Item(5).ToString
            txtWebSite.Text = data.Tables(0).Rows(i).Item(1).ToString

        Next

        'Clear Array.
        data = Nothing
        adapter = Nothing
        Conexion = Nothing
    End Sub

    Public Sub loadEditRecord(intNSAN As Integer)
        'Declare variables to work with database
        Dim data As New DataSet
        Dim adapter As OleDbDataAdapter
        Dim command As String
        Dim Conexion As New OleDbConnection

        'Create connection with database
        Conexion.ConnectionString = AccessConnectionString

        'Create Query to Search information in database
        command = (" SELECT * FROM Tab_Notes_Header WHERE NSAN = " & intNSAN)

        'Open connection with database.
        Conexion.Open()
        adapter = New OleDbDataAdapter(command, Conexion)

        'Declare array to fill ListView
        adapter.Fill(data)

        'Close connection with database.
        Conexion.Close()
        For i As Integer = 0 To data.Tables(0).Rows.Count - 1

            'Fill Textbox to populate information to user.
            lblDateOfNote.Text = Format(CDate(data.Tables(0).Rows(i).Item(2).ToString),
                "MM/dd/yyyy hh:mm:ss tt")
            txtEditService.Text = data.Tables(0).Rows(i).Item(3).ToString
            txtEditLogin.Text = data.Tables(0).Rows(i).Item(6).ToString
            txtEditPassword.Text = data.Tables(0).Rows(i).Item(5).ToString
            txtEditSite.Text = data.Tables(0).Rows(i).Item(1).ToString

            'Keep eye full of Rdbyes to modify data and put the same information.
            If data.Tables(0).Rows(i).Item(4).ToString = "" Then

                rdbNo.Checked = True

            Else

                rdbNo.Checked = False

            End If


        Next

        'Clear Array.
        data = Nothing
        adapter = Nothing
        Conexion = Nothing
    End Sub

    Private Sub ListView2_Click(sender As Object, e As EventArgs) Handles ListView2.Click

        'Enabled menu
        ReactivateToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = False
        RemoveToolStripMenuItem.Enabled = False
        ViewToolStripMenuItem.Enabled = False
        toolCopyLogin.Enabled = False
        toolCopyPassword.Enabled = False
        toolCopyWebsite.Enabled = False
        toolEditSave.Enabled = False
        txtInfo.Visible = False
        tabWelcome.Enabled = False
        tabWelcome.SelectedIndex = 0
        tabInformation2.Enabled = False
        tabInformation2.SelectedIndex = 0
        toolCopyLogin.Enabled = False
        toolCopyPassword.Enabled = False
        toolCopyWebsite.Enabled = False
        toolEditSave.Enabled = False

        'Clear Textbox information
        txtEditLogin.Clear()
        txtEditPassword.Clear()
        txtEditService.Clear()
        txtEditSite.Clear()
        txtLogin.Clear()
        txtPassword.Clear()
        txtService.Clear()
        txtWebSite.Clear()

    End Sub

    Private Sub toolCopyLogin_Click(sender As Object, e As EventArgs) Handles toolCopyLogin.Click

        'Copy Information to clipboard.
        On Error Resume Next

        txtInfo.Visible = True
        txtInfo.Text = "Login Copied"
        My.Computer.Clipboard.SetText(txtLogin.Text)
    End Sub

    Private Sub toolCopyPassword_Click(sender As Object, e As EventArgs) Handles toolCopyPassword.Click

        'Copy Information to clipboard.
        On Error Resume Next

        txtInfo.Visible = True
        txtInfo.Text = "Password Copied"
        My.Computer.Clipboard.SetText(txtPassword.Text)

    End Sub

    Private Sub toolCopyWebsite_Click(sender As Object, e As EventArgs) Handles toolCopyWebsite.Click

        'Copy Information to clipboard.
        On Error Resume Next

        txtInfo.Visible = True
        txtInfo.Text = "WebSite Copied"
        My.Computer.Clipboard.SetText(txtWebSite.Text)

    End Sub

    Private Sub toolEditSave_Click(sender As Object, e As EventArgs) Handles toolEditSave.Click

        'Declare variables and save information inserted by user.
        'Declare variables to work with database
        Dim data As New DataSet
        Dim adapter As OleDbDataAdapter
        Dim command As String
        Dim Conexion As New OleDbConnection

        'Create connection with database
        Conexion.ConnectionString = AccessConnectionString
        'Open connection with database.
        Conexion.Open()


        If rdbYes.Checked = False Then

            'Create Query to update information in database
            command = " UPDATE Tab_Notes_Header SET Notes = ?, Date_Of_Notes = ?, login = ?, pass = ?, " &
                "Type_Of_Notes = ?  WHERE NSAN = " &
                 CInt(ListView1.FocusedItem.Tag.ToString)


        Else

            'Create Query to update and deactivate information in database
            command = " UPDATE Tab_Notes_Header SET Notes = ?, Date_Of_Notes = ?, login = ?, pass = ?, " &
                "Date_Close_Of_Notes = ?, Type_Of_Notes = ?  WHERE NSAN = " &
                CInt(ListView1.FocusedItem.Tag.ToString)


        End If

        adapter = New OleDbDataAdapter(command, Conexion)
        adapter.SelectCommand.Parameters.AddWithValue("@Notes", Trim(txtEditSite.Text))
        adapter.SelectCommand.Parameters.AddWithValue("@Date_Of_Notes", Trim(lblDateOfNote.Text))
        adapter.SelectCommand.Parameters.AddWithValue("@login", Trim(txtEditLogin.Text))
        adapter.SelectCommand.Parameters.AddWithValue("@pass", Trim(txtEditPassword.Text))
        If rdbYes.Checked = True Then
            adapter.SelectCommand.Parameters.AddWithValue("@Date_Close_Of_Notes", Trim(Now()))
        End If
        adapter.SelectCommand.Parameters.AddWithValue("@Type_Of_Notes", Trim(txtEditService.Text.ToUpper))
        'Declare array to fill ListView
        adapter.Fill(data)

        'Close connection with database.
        Conexion.Close()

        'Clear Array.
        data = Nothing
        adapter = Nothing

        'Show message and change Tabcontrol information
        txtInfo.Visible = True
        txtInfo.Text = "Password Information Changed"
        tabWelcome.Enabled = False
        tabWelcome.SelectedIndex = 0
        toolEditSave.Enabled = False

        'Refresh Listview
        Call Load_ListView1()
        Call Load_ListView2()

    End Sub

    Private Sub ListView2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView2.SelectedIndexChanged

    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        'Open form to Check for Updates
        frmUpdate.ShowDialog()

    End Sub

End Class
