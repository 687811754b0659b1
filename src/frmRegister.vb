''' <summary>
''' Creates an account. Save checks the four boxes and refuses a login that loginAvailable reports
''' as taken. It then inserts a TAB_Users row with the trimmed names and login and a Pass made by
''' hashPassword from the trimmed login and the untrimmed password, and closes.
''' </summary>
Public Class frmRegister

    Private Sub frmRegister_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Clear Textbox information
        txtFirstName.Clear()
        txtLastName.Clear()
        txtLogin.Clear()
        txtPassword.Clear()
    End Sub

    Private Sub txtFirstName_TextChanged(sender As Object, e As EventArgs) Handles txtFirstName.TextChanged
        Call upperCase(txtFirstName)
    End Sub

    Private Sub txtLastName_TextChanged(sender As Object, e As EventArgs) Handles txtLastName.TextChanged
        Call upperCase(txtLastName)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'Every field is needed to create the account.
        If Trim(txtFirstName.Text) = "" Or Trim(txtLastName.Text) = "" Or Trim(txtLogin.Text) = "" Or txtPassword.Text = "" Then
            MsgBox("Please fill in every field.", MsgBoxStyle.OkOnly, "New Account - Registration")
            Exit Sub
        End If

        ' This runs only after the field check, so no query is made for an empty form; a refusal
        ' leaves the form open.
        If loginAvailable(txtLogin.Text) = False Then
            MsgBox("This Login already exists, please choose another.", MsgBoxStyle.OkOnly, "New Account - Registration")
            Exit Sub
        End If

        'Declare variables to work with database.
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        Sql = " INSERT INTO TAB_Users (First_Name, Last_Name, Login, Pass) VALUES (?, ?, ?, ?)"

        connection.Open()
        DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@First_Name", Trim(txtFirstName.Text))
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Last_Name", Trim(txtLastName.Text))
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Login", Trim(txtLogin.Text))
        ' The hash takes the same trimmed login that frmLogin later passes, so " ana" at
        ' registration and "ana" at login give the same Pass.
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Pass", hashPassword(Trim(txtLogin.Text), txtPassword.Text))
        DataAdaptor.Fill(DataSet)
        connection.Close()

        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
        Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub
End Class
