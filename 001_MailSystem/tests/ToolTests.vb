' Mail verification (from the main menu) and the encryption tool.
Public Class ToolTests
    <Fact>
    Public Sub MailVerificationListsValidAndInvalidAddresses()
        ' The step for FrmMailDogrulama is registered before the menu button below is clicked, and
        ' everything it reads is copied into shown before the form is closed.
        Using d As New Dialogs()
            Login()
            Dim shown As String = Nothing
            d.Step(Of FrmMailDogrulama)(Sub(f)
                                            ' The input mixes comma, line break and semicolon as
                                            ' separators. Two entries are malformed: one has no
                                            ' dot after the at sign and one has nothing before it.
                                            ' The expected split keeps the input order within each
                                            ' list.
                                            f.txtMailList.Text = "ali@firma.com, bozuk@adres" & vbCrLf & "veli@firma.com.tr;@eksik.com"
                                            f.cmdDogrula.PerformClick()
                                            ' The list items and both count labels are read here,
                                            ' inside the step, while the form is still open.
                                            shown = String.Join(" ", f.lstGecerli.Items.Cast(Of String)()) & " | " & String.Join(" ", f.lstGecersiz.Items.Cast(Of String)()) & " | " & f.lblGecerli.Text & " | " & f.lblGecersiz.Text
                                            f.Close()
                                        End Sub)
            Menu(Of FrmMailDogrulama)("cmdMailDogrulama")
            Assert.Equal("ali@firma.com veli@firma.com.tr | bozuk@adres @eksik.com | Geçerli : 2 | Geçersiz : 2", shown)
        End Using
    End Sub

    <Fact>
    Public Sub EncryptionToolDecryptsOnlyWithTheRightKey()
        Using frm As New PassxTest
            frm.Show()
            frm.txtSafHali.Text = "Data Source=127.0.0.1;Initial Catalog=ÜyeKayıtDB;User ID=şöğç"
            frm.cmdSifrele.PerformClick()
            ' Decrypting with the same key must give back the exact text, including the Turkish
            ' letters.
            frm.txtSifrem.Text = "<ENCRYPTION_PASSPHRASE>"
            frm.cmdCoz.PerformClick()
            Assert.Equal("Data Source=127.0.0.1;Initial Catalog=ÜyeKayıtDB;User ID=şöğç", frm.txtCozulmusHali.Text)
            ' A wrong key must leave the decrypted box empty, not show scrambled text.
            frm.txtSifrem.Text = "baska"
            frm.cmdCoz.PerformClick()
            Assert.Equal("", frm.txtCozulmusHali.Text)
        End Using
    End Sub
End Class
