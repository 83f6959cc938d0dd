''' <summary>
''' Settings form that shows the current account's stored row and writes edits back to the database.
''' On load, and after every save, PbKullaniciBilgileri reloads the account data and copies row 0 of
''' dtKullanici into the form's fields. The license button checks a key against View_ApiKey, then
''' saves it to an ini file and to GLCODE.GlApiKey. Every update statement targets the
''' TblMail_Kullanici rows with that key, so GlApiKey must be set before any save. The
''' connection-check button asks the SMS service for sender names and fills the default-title list,
''' which the SMS save button writes back.
''' </summary>
Public Class FrmAyarlar


    Private Sub cmdLisansOnayla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLisansOnayla.Click
        If IsNothing(txtApiKey.Text) Then
            MsgBox("Lütfen Lisans Kodunuzu Giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtApiKey.Focus()
            Exit Sub
        End If

        ' Looks the key up with a text query. Doubling apostrophes keeps the value inside one
        ' string literal, so a key typed as ab'c is sent as 'ab''c'. Only the first result table
        ' is read, and any returned row counts as a match.
        Dim dt As DataTable = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * From View_ApiKey Where ApiKey = '" & Replace(txtApiKey.Text, "'", "''") & "'").Tables(0)

        If dt.Rows.Count = 0 Then
            MsgBox("Girmiş olduğunuz lisans kodu sistemimizde bulunmamaktadır. Lütfen tekrar deneyiniz.", MsgBoxStyle.Information, "Uyarı")
            txtApiKey.Focus()
            dt.Dispose()
            Exit Sub
        End If

        ' The key is written under section LISANS, key LisansKod, of an ini file in the
        ' application's startup folder, so it persists across runs.
        Dim o_ini As New IniFile(Application.StartupPath & "\TurboSMTP.ini")
        o_ini.WriteValue("LISANS", "LisansKod", txtApiKey.Text)

        ' Every update statement on this form filters by GlApiKey, so this assignment must come
        ' before any reload or save meant for the new account.
        GLCODE.GlApiKey = txtApiKey.Text

        MsgBox("Lisans Kodunuz Onaylanmıştır. Lütfen bilgilerinizi kontrol ediniz.", MsgBoxStyle.Information, "Uyarı")

        ' Data is reloaded here and again inside PbKullaniciBilgileri, which always reloads before
        ' filling the fields.
        DBConn.PbKullaniciYukle()
        PbKullaniciBilgileri()
    End Sub

    Private Sub cmdKullaniciBilgileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKullaniciBilgileri.Click
        ' The guard compares the displayed user name exactly, so only the upper-case text DEMO
        ' blocks the edit. The same check opens the FTP, contact-details and sender-name saves.
        If txtKullaniciAd.Text = "DEMO" Then
            MsgBox("Demo kullanıcı bilgilerini düzenleyemezsiniz.", MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        End If

        If MsgBox(txtKullaniciAd.Text & " Kullanıcı kaydının şifresinin değiştirilmesini olaylıyor musunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub

        ' The password box is written as it stands, so an empty box stores an empty password. The
        ' refresh after it needs no separate DBConn call because PbKullaniciBilgileri does its own
        ' reload.
        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, "Update TblMail_Kullanici Set Sifre = '" & Replace(txtSifre.Text, "'", "''") & "'  Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'")
        PbKullaniciBilgileri()
        MsgBox("Şifreniz Değiştirilmiştir.", MsgBoxStyle.Information, "Uyarı")
        Exit Sub

    End Sub

    Private Sub cmdFtpGuncelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFtpGuncelle.Click
        If txtKullaniciAd.Text = "DEMO" Then
            MsgBox("Demo kullanıcı bilgilerini düzenleyemezsiniz.", MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        End If

        If MsgBox("FTP Bilgilerinizin değiştirilmesini onaylıyor musunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub

        ' Builds one statement that overwrites all five FTP columns together. A blank box writes
        ' an empty string rather than keeping the old value.
        Dim strSql As String = String.Empty
        strSql = "Update TblMail_Kullanici "
        strSql += "Set FtpHost ='" & NzStr(Replace(txtFtpHost.Text, "'", "''"), "") & "' ,"
        strSql += "FtpKullaniciAd ='" & NzStr(Replace(txtFtpKullaniciAd.Text, "'", "''"), "") & "' ,"
        strSql += "FtpSifre ='" & NzStr(Replace(txtFtpSifre.Text, "'", "''"), "") & "' ,"
        strSql += "FtpFolder = '" & NzStr(Replace(txtFtpFolder.Text, "'", "''"), "") & "' ,"
        strSql += "FtpWebSayfasi = '" & NzStr(Replace(txtFtpWebSayfasi.Text, "'", "''"), "") & "' "
        strSql += "Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'"

        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, strSql)


        DBConn.PbKullaniciYukle()
        PbKullaniciBilgileri()
        MsgBox("Ftp Bilgileri Değiştirilmiştir.", MsgBoxStyle.Information, "Uyarı")
        Exit Sub

    End Sub

    Sub PbKullaniciBilgileri()
        ' Any failing line is skipped and the next one runs, for example reading row 0 when
        ' dtKullanici has no rows or a column is absent. The affected field keeps its previous
        ' content.
        On Error Resume Next
        DBConn.PbKullaniciYukle()
        txtApiKey.Text = NzStr(dtKullanici.Rows(0).Item("ApiKey"))
        txtDurum.EditValue = NzStr(dtKullanici.Rows(0).Item("SistemDurum"))
        txtApiGonderimAd.Text = NzStr(dtKullanici.Rows(0).Item("ApiGonderimAd"))
        txtApiMailAdres.Text = NzStr(dtKullanici.Rows(0).Item("ApiMailAdres"))
        ' Unlike the other fields, this value is assigned without NzStr, so a database null
        ' reaches the editor unchanged.
        txtMailItibarDurum.EditValue = dtKullanici.Rows(0).Item("MailItibarDurum")
        txtAylikMailLimit.Text = NzStr(dtKullanici.Rows(0).Item("AylikMailLimit"))

        txtKullaniciAd.Text = NzStr(dtKullanici.Rows(0).Item("KullaniciAd"))
        txtSifre.Text = NzStr(dtKullanici.Rows(0).Item("Sifre"))

        txtFtpHost.Text = NzStr(dtKullanici.Rows(0).Item("FtpHost"))
        txtFtpKullaniciAd.Text = NzStr(dtKullanici.Rows(0).Item("FtpKullaniciAd"))
        txtFtpSifre.Text = NzStr(dtKullanici.Rows(0).Item("FtpSifre"))
        txtFtpFolder.Text = NzStr(dtKullanici.Rows(0).Item("FtpFolder"))
        txtFtpWebSayfasi.Text = NzStr(dtKullanici.Rows(0).Item("FtpWebSayfasi"))


        txtYetkiliKisi.Text = NzStr(dtKullanici.Rows(0).Item("YetkiliKisi"))
        txtYetkiliCep.Text = NzStr(dtKullanici.Rows(0).Item("YetkiliCep"))
        txtYetkiliMail.Text = NzStr(dtKullanici.Rows(0).Item("YetkiliMail"))
        txtFirmaAd.Text = NzStr(dtKullanici.Rows(0).Item("FirmaAd"))
        txtWebSayfasi.Text = NzStr(dtKullanici.Rows(0).Item("WebSayfasi"))

        txtSmsDefaultBaslik.EditValue = NzStr(dtKullanici.Rows(0).Item("SmsDefaultBaslik"))
        txtSmsKullanici.Text = NzStr(dtKullanici.Rows(0).Item("SmsKullanici"))
        txtSmsSifre.Text = NzStr(dtKullanici.Rows(0).Item("SmsSifre"))
        ' The link ends with the text of txtApiMailAdres, so it must be built after that box is
        ' filled above.
        LbKaraListe.Text = "http://unsubscribe.example/ElektronikTicaret.aspx?ApiKey=" & txtApiMailAdres.Text
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Only a null connection value in the loaded row blocks the integration window. Any
        ' non-null value, even an empty string, lets the window open modally.
        If IsDBNull(dtKullanici.Rows(0).Item("UYSVeritabaniBaglanti")) Then
            MsgBox("UYS Veritabanı Bağlantınız Yapılandırılmamış." & vbNewLine & "Fenvotro Yazılım Evini arayarak yapılandırılmasını isteyiniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If
        Dim _form As New FrmUysEntegrasyon
        _form.ShowDialog()
    End Sub


    Private Sub FrmAyarlar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fields are filled each time the form loads, from freshly reloaded data.
        PbKullaniciBilgileri()
    End Sub

    Private Sub cmdSmsKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSmsKaydet.Click

        ' This save has no DEMO check. Instead it requires a user name, a password and a chosen
        ' default title.
        If IsNothing(txtSmsKullanici.Text) Or txtSmsKullanici.Text.Length = 0 Then
            MsgBox("Lütfen sms kullanıcı adını giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtSmsKullanici.Focus()
            Exit Sub
        End If

        If IsNothing(txtSmsSifre.Text) Or txtSmsSifre.Text.Length = 0 Then
            MsgBox("Lütfen sms şifresini giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtSmsSifre.Focus()
            Exit Sub
        End If

        ' OrElse matters here: EditValue can be Nothing, and calling ToString on it would fail if
        ' the length test still ran.
        If IsNothing(txtSmsDefaultBaslik.EditValue) OrElse txtSmsDefaultBaslik.EditValue.ToString.Length = 0 Then
            MsgBox("Lütfen sms gönderim varsayılan başlık seçimi yapınız.", MsgBoxStyle.Information, "Uyarı")
            txtSmsDefaultBaslik.Focus()
            Exit Sub
        End If


        If MsgBox("SMS Kullanıcı Bilgilerinizin güncellenmesini onaylıyor musunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub

        Dim strSql As String = String.Empty
        strSql = "Update TblMail_Kullanici "
        strSql += "Set SmsKullanici ='" & NzStr(Replace(txtSmsKullanici.Text, "'", "''"), "") & "' ,"
        strSql += "SmsSifre ='" & NzStr(Replace(txtSmsSifre.Text, "'", "''"), "") & "' ,"
        ' The check above guarantees EditValue is neither Nothing nor empty before it is converted
        ' here.
        strSql += "SmsDefaultBaslik ='" & NzStr(Replace(CStr(txtSmsDefaultBaslik.EditValue), "'", "''"), "") & "'"
        strSql += "Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'"

        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, strSql)


        DBConn.PbKullaniciYukle()
        PbKullaniciBilgileri()
        MsgBox("Sms Bilgileri Değiştirilmiştir.", MsgBoxStyle.Information, "Uyarı")

    End Sub

    Private Sub cmdBaglantiKontrol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaglantiKontrol.Click

        If IsNothing(txtSmsKullanici.Text) Or txtSmsKullanici.Text.Length = 0 Then
            MsgBox("Lütfen sms kullanıcı adını giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtSmsKullanici.Focus()
            Exit Sub
        End If

        If IsNothing(txtSmsSifre.Text) Or txtSmsSifre.Text.Length = 0 Then
            MsgBox("Lütfen sms şifresini giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtSmsSifre.Focus()
            Exit Sub
        End If

        Dim strOrgKontrol As String
        Dim strPost As String
        Dim strCevap As String
        ' The request body carries the user name and password as the ka and pwd attributes of a
        ' single smsorig element.
        strOrgKontrol = "<?xml version='1.0' encoding='UTF-8'?><smsorig ka='" & txtSmsKullanici.Text & "' pwd='" & txtSmsSifre.Text & "'/>"
        strPost = GLCODE.XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/gtorgex", strOrgKontrol)

        strCevap = FCOrjinatorlerKontrol(txtSmsKullanici.Text, txtSmsSifre.Text)
        ' No reply: XMLPOST has already shown why.
        If strCevap Is Nothing Then Exit Sub
        ' A two-character reply is taken as an error code, and Fc_SmsHataMesaji turns it into a
        ' message. A reply of any other length is read as the sender list.
        If strCevap.Length = 2 Then
            MsgBox(Fc_SmsHataMesaji(strCevap))
            Exit Sub
        End If
        Dim strBaslik As String
        strBaslik = String.Empty
        ' Sender names arrive tab-separated. A reply A, tab, B, tab, C fills the list with three
        ' entries and selects A as the default. A reply with no tab gives one entry, and an empty
        ' reply gives one blank entry.
        Dim liste = strCevap.Split(vbTab)
        ' Clearing first keeps repeated checks from appending the same names again.
        txtSmsDefaultBaslik.Properties.Items.Clear()
        For i = 0 To liste.Count - 1

            If i = 0 Then strBaslik = liste(i)
            txtSmsDefaultBaslik.Properties.Items.Add(liste(i))
        Next

        txtSmsDefaultBaslik.EditValue = strBaslik

    End Sub
    Private Sub cmdBilgiGuncelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBilgiGuncelle.Click
        If txtKullaniciAd.Text = "DEMO" Then
            MsgBox("Demo kullanıcı bilgilerini düzenleyemezsiniz.", MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        End If
        If MsgBox("Bilgilerinizin güncellenmesini onaylıyor musunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub

        Dim strSql As String = String.Empty
        ' Overwrites the five contact columns together. The reload afterwards shows what was
        ' actually stored.
        strSql = "Update TblMail_Kullanici "
        strSql += "Set YetkiliKisi ='" & NzStr(Replace(txtYetkiliKisi.Text, "'", "''"), "") & "' ,"
        strSql += "YetkiliCep ='" & NzStr(Replace(txtYetkiliCep.Text, "'", "''"), "") & "' ,"
        strSql += "YetkiliMail ='" & NzStr(Replace(txtYetkiliMail.Text, "'", "''"), "") & "' ,"
        strSql += "WebSayfasi = '" & NzStr(Replace(txtWebSayfasi.Text, "'", "''"), "") & "' ,"
        strSql += "FirmaAd = '" & NzStr(Replace(txtFirmaAd.Text, "'", "''"), "") & "' "
        strSql += "Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'"

        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, strSql)


        DBConn.PbKullaniciYukle()
        PbKullaniciBilgileri()
        MsgBox("Bilgileriniz Güncellenmiştir..", MsgBoxStyle.Information, "Uyarı")
    End Sub

    Private Sub cmdGonderenKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGonderenKaydet.Click
        If txtKullaniciAd.Text = "DEMO" Then
            MsgBox("Demo kullanıcı bilgilerini düzenleyemezsiniz.", MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        End If
        If MsgBox("Gönderim Ad bilginizin güncellenmesini onaylıyor musunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub

        Dim strSql As String = String.Empty
        strSql = "Update TblMail_Kullanici "
        ' Only the sender display-name column changes, and the row's other columns keep their
        ' values.
        strSql += "Set ApiGonderimAd ='" & NzStr(Replace(txtApiGonderimAd.Text, "'", "''"), "") & "'"
        strSql += "Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'"

        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, strSql)


        DBConn.PbKullaniciYukle()
        PbKullaniciBilgileri()
        MsgBox("Bilgileriniz Güncellenmiştir..", MsgBoxStyle.Information, "Uyarı")
    End Sub


End Class
