''' <summary>
''' Asks for the account password of intUSAN before a re-activation. On a match it opens
''' frmReActivate as a nested dialog and closes only after that dialog returns; otherwise it shows a
''' message.
''' </summary>
Public Class frmReactivateLogin
    Public intUSAN As Integer

    Private Sub frmReactivateLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtPassword.Clear()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        'Only the owner of the account can re-activate the record.
        If passwordMatch(intUSAN, txtPassword.Text) Then
            frmReActivate.ShowDialog()
        Else
            MsgBox("Wrong Password, the record was not re-activated.", MsgBoxStyle.OkOnly, "Re-Activate")
        End If
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
