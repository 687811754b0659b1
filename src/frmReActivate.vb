''' <summary>
''' Re-activates one Deactivated record. Load shows the service and website of the row whose NSAN is
''' intNSAN, and Re-Activate clears that row's Date_Close_Of_Notes and closes. intNSAN must be set
''' before the form is shown.
''' </summary>
Public Class frmReActivate
    Public intNSAN As Integer

    Private Sub frmReActivate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Declare variables to work with database.
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        Sql = " SELECT * FROM Tab_Notes_Header WHERE NSAN = ?"

        connection.Open()
        DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@NSAN", intNSAN)
        DataAdaptor.Fill(DataSet)
        connection.Close()
        ' SELECT * returns columns in table order, so Item(3) and Item(1) are positions; a change
        ' to the table's column order would show other fields here.
        For x As Integer = 0 To DataSet.Tables(0).Rows.Count - 1
            txtService.Text = DataSet.Tables(0).Rows(x).Item(3).ToString
            txtWebSite.Text = DataSet.Tables(0).Rows(x).Item(1).ToString
        Next
        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
    End Sub

    Private Sub btnReActivate_Click(sender As Object, e As EventArgs) Handles btnReActivate.Click
        'An empty date closed of notes makes the record active again.
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        Sql = " UPDATE Tab_Notes_Header SET Date_Close_Of_Notes = ? WHERE NSAN = ?"

        connection.Open()
        DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
        ' The empty string is added first because the first ? is the SET value and the second is
        ' the NSAN key.
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@Date_Close_Of_Notes", "")
        DataAdaptor.SelectCommand.Parameters.AddWithValue("@NSAN", intNSAN)
        DataAdaptor.Fill(DataSet)
        connection.Close()

        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
        ' Closing returns control to frmReactivateLogin, which then closes too.
        Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub
End Class
