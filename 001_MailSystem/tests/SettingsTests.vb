''' <summary>
''' Tests FrmAyarlar through its controls, after Login has written a fresh account and logged in.
''' The first test fills each save button's fields with a marked value and opens a new window to
''' check that every value comes back from the database. It then renames the account to DEMO and
''' checks that every save is refused and the password is unchanged. The second test approves an
''' unknown licence code and then a known one, reading and deleting the licence file the form
''' writes. It also checks that SimpleButton2 opens FrmUysEntegrasyon only once the account shown
''' has a UYS connection.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub TheAccountIsShownUpdatesAreSavedAndTheDemoAccountIsNotEditable()
        ' The eight answers are one Yes and one OK for each of the four save buttons in the first
        ' round; the DEMO round's texts need no answer.
        Using d As New Dialogs("Yes", "OK", "Yes", "OK", "Yes", "OK", "Yes", "OK")
            Dim key = Login()
            Dim frm As New FrmAyarlar
            frm.Show()
            Assert.Equal({key, "kullanici", "Ayşe Yılmaz", "Test Gönderen"}, {"txtApiKey", "txtKullaniciAd", "txtYetkiliKisi", "txtApiGonderimAd"}.Select(Function(n) Ctl(Of Control)(frm, n).Text))
            ' Each button saves its own fields and shows the account again.
            Dim groups = {({"cmdKullaniciBilgileri", "txtSifre"}), ({"cmdFtpGuncelle", "txtFtpHost", "txtFtpKullaniciAd", "txtFtpSifre", "txtFtpFolder", "txtFtpWebSayfasi"}),
                          ({"cmdBilgiGuncelle", "txtYetkiliKisi", "txtYetkiliCep", "txtYetkiliMail", "txtWebSayfasi", "txtFirmaAd"}), ({"cmdGonderenKaydet", "txtApiGonderimAd"})}
            For Each g In groups
                For Each n In g.Skip(1)
                    ' The appended "'2" puts a single quote into every saved value, so the check
                    ' after reopening also shows that a quote survives the save and the reload
                    ' unchanged.
                    Ctl(Of Control)(frm, n).Text = n & "'2"
                Next
                Ctl(Of Button)(frm, g(0)).PerformClick()
            Next
            frm.Close()
            frm = New FrmAyarlar
            frm.Show()
            For Each n In groups.SelectMany(Function(g) g.Skip(1))
                Assert.Equal(n & "'2", Ctl(Of Control)(frm, n).Text)
            Next
            Assert.Equal(8, d.Texts.Count)
            ' The DEMO account: each update refused, nothing saved.
            Db("UPDATE TblMail_Kullanici SET KullaniciAd = 'DEMO' WHERE ApiKey = @p0", key)
            frm = New FrmAyarlar
            frm.Show()
            ' A changed password would show if any save went through; the check below finds the
            ' value saved in the first round.
            Ctl(Of Control)(frm, "txtSifre").Text = "demo"
            For Each g In groups
                Ctl(Of Button)(frm, g(0)).PerformClick()
            Next
            Assert.Equal(Enumerable.Repeat("Demo kullanıcı bilgilerini düzenleyemezsiniz.", 4), d.Texts.Skip(8))
            Assert.Equal("txtSifre'2", Db("SELECT Sifre FROM TblMail_Kullanici WHERE ApiKey = @p0", key).Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub OnlyAKnownLicenceCodeIsApprovedAndUysOpensOnlyWithAConnection()
        Dim uys As FrmUysEntegrasyon = Nothing
        Using d As New Dialogs()
            ' The integration window is modal: noted and closed as a user would.
            d.Step(Of FrmUysEntegrasyon)(Sub(f)
                                             uys = f
                                             f.Close()
                                         End Sub)
            Login()
            Dim frm As New FrmAyarlar
            frm.Show()
            ' No UYS connection is stored yet, so this click gives the first of the three texts
            ' checked at the end and leaves uys Nothing.
            Ctl(Of Button)(frm, "SimpleButton2").PerformClick()
            Ctl(Of Control)(frm, "txtApiKey").Text = "YOK"
            Ctl(Of Button)(frm, "cmdLisansOnayla").PerformClick()
            ' "YOK" matches no account, so the licence file that Login deleted is not written
            ' again.
            Assert.False(File.Exists(Ini))
            ' A second account, with a UYS connection: its code is approved and its account shown.
            Dim key = "T" & Guid.NewGuid().ToString("N").Substring(0, 15)
            Db("INSERT INTO TblMail_Kullanici (ApiKey, KullaniciAd, UYSVeritabaniBaglanti) VALUES (@p0, 'ikinci', @p1)", key, PassX.XValvitorSifrele("Data Source=127.0.0.1;Initial Catalog=UyeKayitDB", "YOUR_DECRYPTION_KEY"))
            Ctl(Of Control)(frm, "txtApiKey").Text = key
            Ctl(Of Button)(frm, "cmdLisansOnayla").PerformClick()
            Try
                Assert.Contains("LisansKod=" & key, File.ReadAllText(Ini))
            Finally
                File.Delete(Ini)
            End Try
            Assert.Equal("ikinci", Ctl(Of Control)(frm, "txtKullaniciAd").Text)
            Assert.Null(uys)
            Ctl(Of Button)(frm, "SimpleButton2").PerformClick()
            Assert.NotNull(uys)
            ' Each text is cut after its first full stop, so anything that follows it in the
            ' message is not compared.
            Assert.Equal({"UYS Veritabanı Bağlantınız Yapılandırılmamış.", "Girmiş olduğunuz lisans kodu sistemimizde bulunmamaktadır.", "Lisans Kodunuz Onaylanmıştır."}, d.Texts.Select(Function(s) s.Substring(0, s.IndexOf("."c) + 1)))
        End Using
    End Sub
End Class
