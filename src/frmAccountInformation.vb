''' <summary>
''' Shows and edits the name of one account. Load reads the first name, last name and login for the
''' USAN set by the caller, and Save writes back only the two names, trimmed, then closes. intUSAN
''' must be assigned before the form is shown, since both handlers use it as the row key.
''' </summary>
Public Class frmAccountInformation
    Public intUSAN As Integer

    Private Sub frmAccountInformation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Declare variables to work with database.
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        Sql = " SELECT First_Name, Last_Name, Login FROM TAB_Users WHERE USAN = ?"

        connection.Open()
        DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@USAN", intUSAN)
        DataAdaptor.Fill(DataSet)
        connection.Close()
        ' With no matching row the loop never runs and the boxes keep what they held; with one row
        ' its three columns fill the boxes. Writing the name boxes fires their TextChanged
        ' handlers below.
        For x As Integer = 0 To DataSet.Tables(0).Rows.Count - 1
            txtFirstName.Text = DataSet.Tables(0).Rows(x).Item(0).ToString
            txtLastName.Text = DataSet.Tables(0).Rows(x).Item(1).ToString
            txtLogin.Text = DataSet.Tables(0).Rows(x).Item(2).ToString
        Next
        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
    End Sub

    Private Sub txtFirstName_TextChanged(sender As Object, e As EventArgs) Handles txtFirstName.TextChanged
        Call upperCase(txtFirstName)
    End Sub

    Private Sub txtLastName_TextChanged(sender As Object, e As EventArgs) Handles txtLastName.TextChanged
        Call upperCase(txtLastName)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'Declare variables to work with database.
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        ' The ? markers are bound by position, so the three AddWithValue calls must stay in this
        ' order. The Login is never changed here.
        Sql = " UPDATE TAB_Users SET First_Name = ?, Last_Name = ? WHERE USAN = ?"

        connection.Open()
        DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@First_Name", Trim(txtFirstName.Text))
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Last_Name", Trim(txtLastName.Text))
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
