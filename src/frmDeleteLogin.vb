''' <summary>
''' Asks for the account password before a delete and reports the outcome through
''' frmMain.boolDelete, which the caller reads after this dialog closes; the form itself deletes
''' nothing.
''' </summary>
Public Class frmDeleteLogin
    Public intUSAN As Integer

    Private Sub frmDeleteLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Nothing is deleted until the Password of the account is confirmed.
        frmMain.boolDelete = False
        txtPassword.Clear()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Every path sets boolDelete before Close, so it is left True only after passwordMatch
        ' succeeds for intUSAN.
        If passwordMatch(intUSAN, txtPassword.Text) Then
            frmMain.boolDelete = True
        Else
            frmMain.boolDelete = False
            MsgBox("Wrong Password, the record was not deleted.", MsgBoxStyle.OkOnly, "Delete Password Record")
        End If
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        frmMain.boolDelete = False
        MsgBox("The record was not deleted.", MsgBoxStyle.OkOnly, "Delete Password Record")
        Close()
    End Sub
End Class
