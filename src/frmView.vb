''' <summary>
''' Loads one note header by its key and shows its date, type, login, password and note text, with
''' buttons that copy fields to the clipboard. The caller must set intNSAN before the form loads,
''' because the Load handler reads it once for its parameterized query over the shared connection
''' string. Data flows only from the database into the controls; nothing here writes back.
''' </summary>
Public Class frmView
    ''' <summary>
    ''' Key of the note to show. An unknown key returns no rows, so the controls keep their designer
    ''' values.
    ''' </summary>
    Public intNSAN As Integer

    Private Sub frmView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()
        connection.ConnectionString = AccessConnectionString

        Sql = " SELECT * FROM Tab_Notes_Header WHERE NSAN = ?"

        connection.Open()
        Try
            DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
            DataAdaptor.SelectCommand.Parameters.AddWithValue("@NSAN", intNSAN)
            DataAdaptor.Fill(DataSet)
        Finally
            connection.Close()
        End Try
        ' Columns are read by position (1 note, 2 date, 3 type, 5 password, 6 login), so
        ' reordering table columns changes what lands in each box. If several rows match, the last
        ' one wins.
        For x As Integer = 0 To DataSet.Tables(0).Rows.Count - 1
            ' The date is parsed back from its string form and shown as month/day/year with a
            ' 12-hour clock and AM/PM.
            lblDateOfNote.Text = Format(CDate(DataSet.Tables(0).Rows(x).Item(2).ToString), "MM/dd/yyyy hh:mm:ss tt")
            txtType.Text = DataSet.Tables(0).Rows(x).Item(3).ToString
            txtLogin.Text = DataSet.Tables(0).Rows(x).Item(6).ToString
            txtPassword.Text = DataSet.Tables(0).Rows(x).Item(5).ToString
            txtNote.Text = DataSet.Tables(0).Rows(x).Item(1).ToString
        Next
        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs)
        Close()
    End Sub

    Private Sub btnExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub btnCopyLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyLogin.Click
        ' Clipboard.SetText throws on an empty string; such errors are swallowed and the clipboard
        ' stays unchanged.
        On Error Resume Next
        My.Computer.Clipboard.SetText(txtLogin.Text)

    End Sub

    Private Sub btnCopyPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyPass.Click
        On Error Resume Next
        My.Computer.Clipboard.SetText(txtPassword.Text)
    End Sub

    Private Sub btnCopyWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyWebsite.Click
        On Error Resume Next
        ' This button copies the note text box.
        My.Computer.Clipboard.SetText(txtNote.Text)
    End Sub
End Class
