''' <summary>
''' Logs a user in. Login looks up the row for the trimmed login, hashes that login with the typed
''' password and compares the result with the stored Pass. On a match the row's USAN is handed to
''' frmMain and the form closes.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Clear Textbox information
        txtLogin.Clear()
        txtPassword.Clear()
    End Sub

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        'Declare variables to work with database.
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        Sql = " SELECT USAN, Pass FROM TAB_Users WHERE Login = ?"

        connection.Open()
        DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Login", Trim(txtLogin.Text))
        DataAdaptor.Fill(DataSet)
        connection.Close()

        'The stored Pass is the hash of the Login made with the Password.
        If DataSet.Tables(0).Rows.Count <> 0 AndAlso
            DataSet.Tables(0).Rows(0).Item(1).ToString = hashPassword(Trim(txtLogin.Text), txtPassword.Text) Then
            ' Reaching here needs at least one row, so Rows(0) exists. The password is not
            ' trimmed, so " secret" and "secret" give different hashes.
            frmMain.intUSAN = DataSet.Tables(0).Rows(0).Item(0)
            Close()
        Else
            MsgBox("Wrong Login or Password.", MsgBoxStyle.OkOnly, "Login")
            ' The login stays filled, so only the password has to be typed again.
            txtPassword.Clear()
        End If

        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub
End Class
