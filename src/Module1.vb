Imports System.Data.OleDb

Module Module1
    ''' <summary>
    ''' Points the Jet 4.0 OLE DB provider at Note_Taking.mdb in the application's base directory.
    ''' Every query in Module1 and in frmView opens its own connection from this shared string.
    ''' </summary>
    Public AccessConnectionString As String = "PROVIDER = Microsoft.jet.OLEDB.4.0;Data Source =" & System.AppDomain.CurrentDomain.BaseDirectory & "\Note_Taking.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

    ''' <summary>
    ''' Uppercases the whole text of the box while keeping the caret and selection where the user
    ''' left them.
    ''' </summary>
    Public Sub upperCase(ByVal txtbox As TextBox)
        ' Any error from the conversion or from restoring the selection is skipped, and execution
        ' continues with the next line.
        On Error Resume Next
        Dim intstart As Integer = txtbox.SelectionStart
        Dim intlen As Integer = txtbox.SelectionLength
        ' Assigning Text resets the selection, so start and length are saved first. Uppercasing
        ' keeps the text length, so a saved start of 3 and length of 2 still cover the same two
        ' characters.
        txtbox.Text = StrConv(txtbox.Text, VbStrConv.Uppercase)
        txtbox.SelectionStart = intstart
        txtbox.SelectionLength = intlen
    End Sub

    ''' <summary>
    ''' Bolds only the first column of each row. UseItemStyleForSubItems must be False, or the
    ''' subitem fonts are ignored in favour of the item's style.
    ''' </summary>
    Public Sub boldCaseListview(ByVal list As ListView)
        For Each objItem As ListViewItem In list.Items
            objItem.UseItemStyleForSubItems = False
            objItem.SubItems(0).Font = New Font(list.Font, FontStyle.Bold)
        Next
    End Sub
    ''' <summary>
    ''' Bolds the first column and strikes out columns 1 to 3. Each row needs at least four
    ''' subitems, or the indexing throws.
    ''' </summary>
    Public Sub StrikeOutCaseListview(ByVal list As ListView)
        For Each objItem As ListViewItem In list.Items
            objItem.UseItemStyleForSubItems = False
            objItem.SubItems(0).Font = New Font(list.Font, FontStyle.Bold)
            objItem.SubItems(1).Font = New Font(list.Font, FontStyle.Strikeout)
            objItem.SubItems(2).Font = New Font(list.Font, FontStyle.Strikeout)
            objItem.SubItems(3).Font = New Font(list.Font, FontStyle.Strikeout)
        Next
    End Sub

    ''' <summary>
    ''' Builds a Simple3Des from pass and returns the login encrypted by it. The result depends on
    ''' both values, and passwordMatch compares it with the stored Pass.
    ''' </summary>
    Public Function hashPassword(ByVal login As String, ByVal pass As String) As String
        ' Declare and initialize the Simple3Des type.
        Dim simpleAlg As New Simple3Des(pass)
        Dim returnPassword As String

        ' Encrypt the data.
        returnPassword = simpleAlg.EncryptData(login)
        Return returnPassword
    End Function

    ''' <summary>
    ''' Returns True only when no TAB_Users row has this login after trimming, so ' bob' and 'bob'
    ''' count as the same name.
    ''' </summary>
    Public Function loginAvailable(ByVal userName As String) As Boolean
        Dim available As Boolean
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString
        available = True
        ' The ? placeholder is filled by position from the single parameter added below.
        Sql = " SELECT * FROM TAB_Users WHERE Login = ? "

        ' Open sits outside the Try, so an open failure propagates directly. After a successful
        ' open, Close runs even if Fill throws.
        connection.Open()
        Try
            DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
            DataAdaptor.SelectCommand.Parameters.AddWithValue("@Login", Trim(userName))
            DataAdaptor.Fill(DataSet)
        Finally
            connection.Close()
        End Try
        ' Any matching row at all makes the login unavailable.
        If DataSet.Tables(0).Rows.Count <> 0 Then
            DataSet = Nothing
            DataAdaptor = Nothing
            connection = Nothing
            available = False
            Return available
        Else
            DataSet = Nothing
            DataAdaptor = Nothing
            connection = Nothing
            Return available
        End If
    End Function

    ''' <summary>
    ''' Returns the user's first and last name joined by one space.
    ''' </summary>
    Public Function getCurrentUser(ByVal USAN As Integer) As String
        Dim fullName As String
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString

        Sql = " SELECT First_Name, Last_Name FROM Tab_USERS Where USAN = ?"

        connection.Open()
        Try
            DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
            DataAdaptor.SelectCommand.Parameters.AddWithValue("@USAN", USAN)
            DataAdaptor.Fill(DataSet)
        Finally
            connection.Close()
        End Try

        ' Row 0 is read without a check, so a USAN with no matching user throws here. A null name
        ' column gives an empty string from ToString, for example ' Smith'.
        fullName = DataSet.Tables(0).Rows(0).Item(0).ToString & " " & DataSet.Tables(0).Rows(0).Item(1).ToString
        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
        Return fullName
    End Function

    'Check the Password of the user's account: the stored Pass is the hash of the Login made with it.
    Public Function passwordMatch(ByVal USAN As Integer, ByVal pass As String) As Boolean
        Dim match As Boolean
        Dim DataSet As New DataSet
        Dim DataAdaptor As OleDb.OleDbDataAdapter
        Dim Sql As String
        Dim connection As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        connection.ConnectionString = AccessConnectionString

        Sql = " SELECT Login, Pass FROM TAB_Users WHERE USAN = ?"

        connection.Open()
        Try
            DataAdaptor = New OleDb.OleDbDataAdapter(Sql, connection)
            DataAdaptor.SelectCommand.Parameters.AddWithValue("@USAN", USAN)
            DataAdaptor.Fill(DataSet)
        Finally
            connection.Close()
        End Try

        ' AndAlso stops at the row-count check, so an unknown USAN returns False without indexing
        ' a missing row. Otherwise the supplied pass goes through hashPassword with the stored
        ' Login (column 0), and the result is compared as text with the stored Pass (column 1).
        match = DataSet.Tables(0).Rows.Count <> 0 AndAlso
            DataSet.Tables(0).Rows(0).Item(1).ToString = hashPassword(DataSet.Tables(0).Rows(0).Item(0).ToString, pass)
        DataSet = Nothing
        DataAdaptor = Nothing
        connection = Nothing
        Return match
    End Function

End Module
