''' <summary>
''' Test form that encrypts the plain text under a fixed passphrase and decrypts it with the
''' passphrase typed into txtSifrem.
''' </summary>
Public Class PassxTest

    Private Sub cmdSifrele_Click(sender As Object, e As EventArgs) Handles cmdSifrele.Click
        txtSifreliHali.Text = PassX.XValvitorSifrele(txtSafHali.Text, "<ENCRYPTION_PASSPHRASE>")
    End Sub

    Private Sub cmdCoz_Click(sender As Object, e As EventArgs) Handles cmdCoz.Click
        txtCozulmusHali.Text = PassX.XValvitorCoz(txtSifreliHali.Text, txtSifrem.Text)
    End Sub
End Class
