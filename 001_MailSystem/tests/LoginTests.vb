''' <summary>
''' Drives the login form through the Login helper and direct button clicks, using Dialogs to record
''' which message boxes appeared and in what order. A correct pair loads the account and the SMS
''' credentials. Empty fields get warnings, and the third wrong pair closes everything. A higher
''' version in VersiyonKontrol offers the update form.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub RightPairOpensTheMainMenuWithTheAccountLoaded()
        Using d As New Dialogs()
            Dim key = Login()
            Assert.Empty(d.Texts)
            Assert.NotNull(Application.OpenForms.OfType(Of FrmAnaMenu)().LastOrDefault())
            Assert.Equal(key, dtKullanici.Rows(0)("ApiKey"))
            Assert.Equal("ka", LcSmsKullanici)
            Assert.Equal("pwd", LcSmsSifre)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreWarnedAndTheThirdWrongPairEndsTheProgram()
        Using d As New Dialogs()
            Login("", "sifre")
            ' The login form is still open after the empty user name warning, so the following
            ' clicks reuse that same form.
            Dim frm = Application.OpenForms.OfType(Of FrmGirisKart)().Last()
            Ctl(Of Control)(frm, "txtKullanici").Text = "kullanici"
            Ctl(Of Control)(frm, "txtSifre").Text = ""
            Ctl(Of Button)(frm, "btnGiris").PerformClick()
            For i = 1 To 3
                Ctl(Of Control)(frm, "txtSifre").Text = "yanlis"
                Ctl(Of Button)(frm, "btnGiris").PerformClick()
                ' The form stays open after the first and second wrong pairs and is disposed only
                ' on the third.
                Assert.Equal(i = 3, frm.IsDisposed)
            Next
            Assert.Equal({"Lütfen kullanıcı adınızı giriniz.", "Lütfen kullanıcı şifrenizi giriniz."}.Concat(Enumerable.Repeat("Kullanıcı adı veya şifreniz yanlış , lütfen tekrar deneyiniz", 3)), d.Texts)
            ' Application.Exit closed every window; the quit message it posts would end the next
            ' message box at once, so it is taken off the queue here.
            Application.DoEvents()
            Assert.Empty(Application.OpenForms)
        End Using
    End Sub

    <Fact>
    Public Sub ANewerVersionOffersTheUpdateForm()
        Db("DELETE FROM VersiyonKontrol")
        Db("INSERT INTO VersiyonKontrol (Versiyon) VALUES ('9.9.9')")
        Try
            Using d As New Dialogs("Yes")
                Login()
                Assert.StartsWith("Programımızın yeni versiyonu bulunmaktadır : 9.9.9", d.Texts.Single())
                Application.OpenForms.OfType(Of FrmGuncelleme)().Single().Close()
            End Using
        Finally
            ' The version row is reset in Finally so that later logins do not see the higher
            ' version and get the update offer.
            Db("UPDATE VersiyonKontrol SET Versiyon = '1.0.0'")
        End Try
    End Sub
End Class
