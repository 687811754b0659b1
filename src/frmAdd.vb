''' <summary>
''' Adds one password record for the logged-in user. Save checks the required boxes, then inserts a
''' Tab_Notes_Header row tying service, login, password, website and the current time to intUSAN,
''' and closes. Exit closes without saving.
''' </summary>
Public Class frmAdd
    Public intUSAN As Integer

    Private Sub frmAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Clear Textbox information
        txtService.Clear()
        txtLogin.Clear()
        txtPassword.Clear()
        txtWebSite.Clear()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'Service, Login and Password are needed, the WebSite may stay empty.
        If Trim(txtService.Text) = "" Or Trim(txtLogin.Text) = "" Or Trim(txtPassword.Text) = "" Then
            MsgBox("Please fill in Service, Login and Password.", MsgBoxStyle.OkOnly, "Add Password Information")
            Exit Sub
        End If

        'Declare variables to work with database.
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        Sql = " INSERT INTO Tab_Notes_Header (Notes, Date_Of_Notes, Type_Of_Notes, pass, login, USAN) VALUES (?, ?, ?, ?, ?, ?)"

        connection.Open()
        DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
        ' Parameters fill the ? markers in the order they are added, so these six must follow the
        ' column list. The website goes into Notes and the upper-cased, trimmed service into
        ' Type_Of_Notes, e.g. " gmail " is stored as "GMAIL".
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Notes", Trim(txtWebSite.Text))
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Date_Of_Notes", Now)
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Type_Of_Notes", Trim(txtService.Text.ToUpper))
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@pass", Trim(txtPassword.Text))
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@login", Trim(txtLogin.Text))
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@USAN", intUSAN)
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
