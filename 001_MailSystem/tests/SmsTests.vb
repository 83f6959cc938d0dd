' The SMS jobs against the gateway stand-in, whose state is $DATA/web/sms.json.
Public Class SmsTests
    ''' <summary>
    ''' Every test in this class and in SmsGroupTests shares this one file through Gateway and
    ''' Packages.
    ''' </summary>
    Shared ReadOnly SmsFile As String = Path.Combine(Data, "web", "sms.json")

    ' The gateway holds account ka with the given password and credit, titles FIRMA and the saved
    ' default 08501112233, and one message received today on 08501112233; no packages.
    Shared Sub Gateway(credit As Integer, Optional pwd As String = "pwd")
        ' The whole file is rewritten, so each call clears the packages earlier tests sent.
        ' Incoming messages are keyed by the title written with a leading 9, dated today at
        ' midnight.
        File.WriteAllText(SmsFile, "{""accounts"":[{""user"":""ka"",""password"":""" & pwd & """,""credit"":" & credit & ",""titles"":[""FIRMA"",""08501112233""]}]," &
            """incoming"":{""908501112233"":[{""date"":""" & Today.ToString("yyyy-MM-dd") & "T00:00:00"",""number"":""905321234567"",""text"":""Toplanti saat 3te""}]}}")
    End Sub

    Shared Function Packages() As String()
        ' Each element is the text after one package's "id":, so the length counts the packages
        ' sent and is 0 when none has been.
        Return File.ReadAllText(SmsFile).Split({"""id"":"}, StringSplitOptions.None).Skip(1).ToArray()
    End Function

    ' Logs in, stores SMS groups (group, number, name) and opens the SMS form.
    Shared Function SmsForm(ParamArray rows As String()()) As FrmSMSGonder
        Dim key = Login()
        For Each r In rows
            Db("INSERT INTO TblMail_SmsList (ApiKey, GrupAd, CepTelefon, AdSoyad) VALUES (@p0, @p1, @p2, @p3)", key, r(0), r(1), r(2))
        Next
        Dim frm As New FrmSMSGonder
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Ticks Secim on each given row index of grdSmsGrup; with no index, no group is selected.
    ''' </summary>
    Shared Sub Send(frm As Form, text As String, ParamArray groups As Integer())
        Ctl(Of Control)(frm, "txtMesaj").Text = text
        For Each g In groups
            View(frm, "grdSmsGrup").SetRowCellValue(g, "Secim", 1)
        Next
        Ctl(Of Button)(frm, "cmdSMSGonder").PerformClick()
    End Sub

    <Fact>
    Public Sub PasswordReminderGoesToTheContactPhoneAndAnUnknownUserIsRefused()
        Gateway(10)
        Login()
        ' The login form Login used is still open; it is shown again to use its reminder button.
        Dim frm = Application.OpenForms.OfType(Of FrmGirisKart)().Last()
        frm.Show()
        ' Yes answers the reminder's question; d.Texts(1) is its confirmation and d.Texts(2) the
        ' reply for the unknown user.
        Using d As New Dialogs("Yes")
            Ctl(Of Control)(frm, "txtKullanici").Text = "kullanici"
            Ctl(Of Button)(frm, "btnBaglanti").PerformClick()
            Ctl(Of Control)(frm, "txtKullanici").Text = "yok"
            Ctl(Of Button)(frm, "btnBaglanti").PerformClick()
            Assert.Equal("Kullanıcı Bilginiz Sistemde Yetkili Ayşe Yılmaz  Sistemde Kayıtlı Cep Telefonuna Gönderilmiştir.", d.Texts(1))
            Assert.Equal("Kullanıcı kaydı bulunamadı , lütfen tekrar deneyiniz", d.Texts(2))
        End Using
        ' A single package shows that the unknown user caused no send; it carries the password and
        ' the contact phone Login wrote.
        Dim p = Packages().Single()
        Assert.Contains("Sifreniz : sifre", p)
        Assert.Contains("""905551112233""", p)
        frm.Hide()
    End Sub

    <Fact>
    Public Sub SmsCheckListsTheTitlesOrShowsTheGatewayErrorAndTheSettingsAreSaved()
        Gateway(10)
        Dim key = Login()
        Dim frm As New FrmAyarlar
        Using d As New Dialogs("OK", "Yes")
            frm.Show()
            Dim baslik = Ctl(Of DevExpress.XtraEditors.ComboBoxEdit)(frm, "txtSmsDefaultBaslik")
            Ctl(Of Control)(frm, "txtSmsSifre").Text = "yanlis"
            ' The wrong password gives the gateway's error (answered OK); the right one then fills
            ' the title list.
            Ctl(Of Button)(frm, "cmdBaglantiKontrol").PerformClick()
            Ctl(Of Control)(frm, "txtSmsSifre").Text = "pwd"
            Ctl(Of Button)(frm, "cmdBaglantiKontrol").PerformClick()
            Assert.Equal({"FIRMA", "08501112233"}, baslik.Properties.Items.Cast(Of String)())
            Ctl(Of Button)(frm, "cmdSmsKaydet").PerformClick()
            Assert.Equal({"23: Kullanıcı adı ya da parolanız hatalı.", "SMS Kullanıcı Bilgilerinizin güncellenmesini onaylıyor musunuz ?", "Sms Bilgileri Değiştirilmiştir."}, d.Texts)
        End Using
        ' The first title in the list, FIRMA, replaces the 08501112233 that Login saved.
        Assert.Equal("FIRMA", Db("SELECT SmsDefaultBaslik FROM TblMail_Kullanici WHERE ApiKey = @p0", key).Rows(0)(0))
        frm.Close()
    End Sub

    <Fact>
    Public Sub SmsFormShowsTheCreditAndTheTitlesWithTheSavedDefaultAndForARefusedAccountItsErrorOnly()
        Gateway(42)
        Using d As New Dialogs()
            Dim frm = SmsForm()
            Assert.Equal("42", Ctl(Of Control)(frm, "txtHesap").Text)
            Dim baslik = Ctl(Of DevExpress.XtraEditors.ComboBoxEdit)(frm, "txtSmsDefaultBaslik")
            Assert.Equal({"FIRMA", "08501112233"}, baslik.Properties.Items.Cast(Of String)())
            Assert.Equal("08501112233", baslik.EditValue)
            Assert.Empty(d.Texts)
            frm.Close()
            ' The gateway's password no longer matches the stored "pwd", so a new form shows only
            ' the error, with no titles and a credit of 0.
            Gateway(42, "degisti")
            frm = New FrmSMSGonder
            frm.Show()
            Assert.Equal({"23: Kullanıcı adı ya da parolanız hatalı."}, d.Texts)
            Assert.Empty(frm.txtSmsDefaultBaslik.Properties.Items)
            Assert.Equal("0", frm.txtHesap.Text)
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BulkSendToTwoGroupsSendsEachNumberOnceAndLowersTheCredit()
        Gateway(10)
        Using d As New Dialogs("Yes")
            ' Rows A and B are indices 0 and 1. Their four rows hold three distinct numbers, so
            ' 5551110002 is sent once and the credit goes from 10 to 7.
            Dim frm = SmsForm({"A", "5551110001", "Ali"}, {"A", "5551110002", "Can"}, {"B", "5551110002", "Can"}, {"B", "5551110003", "Ece"})
            Send(frm, "Kampanya basladi", 0, 1)
            Assert.Equal("SMS Başarı İle Gönderilmiştir. Durum Raporundan Kontrol Edebilirsiniz.", d.Texts(1))
            Assert.Equal("7", Ctl(Of Control)(frm, "txtHesap").Text)
            frm.Close()
        End Using
        Dim p = Packages().Single()
        For Each n In {"5551110001", "5551110002", "5551110003"}
            Assert.Single(Text.RegularExpressions.Regex.Matches(p, n))
        Next
    End Sub

    <Fact>
    Public Sub PlaceholderTextSendsOneMessagePerRowWithTheNameFilledInAnEmptyNameLeftOutAndARowWithoutNumberReported()
        Gateway(10)
        ' Yes confirms the first send, OK answers the error reply for the row with no number, and
        ' Yes confirms the second send.
        Using d As New Dialogs("Yes", "OK", "Yes")
            Dim frm = SmsForm({"A", "5551110001", "Ali Veli"}, {"A", Nothing, "Can"}, {"A", "5551110002", "Ayşe Kaya"}, {"A", "5551110003", Nothing})
            Send(frm, "Sayın {AdSoyad}", 0)
            ' The row without a number gives the gateway error and no package, so the three
            ' packages below are rows 1, 3 and 4.
            Assert.Equal("21: Post edilen xml eksik veya hatalı.", d.Texts(1))
            ' The group's rows are gone by the time of a second send: nothing is sent.
            Db("DELETE FROM TblMail_SmsList WHERE ApiKey = @p0", GlApiKey)
            Send(frm, "Sayın {AdSoyad}")
            ' The second send shows only its question, so no error or result text is added.
            Assert.Equal(3, d.Texts.Count)
            frm.Close()
        End Using
        Dim p = Packages()
        Assert.Equal(3, p.Length)
        ' The packages hold "ı" as "i" and "ş" as "s", and the row with no name leaves only "Sayin
        ' " before the closing quote.
        Assert.Contains("""Sayin Ali Veli""", p(0))
        Assert.Contains("""Sayin Ayse Kaya""", p(1))
        Assert.Contains("""Sayin """, p(2))
    End Sub

    <Fact>
    Public Sub CountersFollowTheTextAndASendOverTheCreditIsRefusedBeforeTheGateway()
        Gateway(3)
        Using d As New Dialogs("Yes")
            Dim frm = SmsForm({"A", "5551110001", "Ali"}, {"A", "5551110002", "Can"})
            ' 161 characters count as 2 messages; two numbers times 2 is 4, more than the credit
            ' of 3, so the send is refused and nothing reaches the gateway.
            Send(frm, New String("a"c, 161), 0)
            Assert.Equal("161", Ctl(Of Control)(frm, "txtKarakterSayisi").Text)
            Assert.Equal("2", Ctl(Of Control)(frm, "txtMesajSayisi").Text)
            Assert.StartsWith("Mesajı Gönderebileceğiniz yeterli kontur bulunamaktadır.", d.Texts(1))
            Assert.Empty(Packages())
            Ctl(Of Control)(frm, "txtMesaj").Text = New String("a"c, 160)
            ' 160 characters still fit in one message.
            Assert.Equal("1", Ctl(Of Control)(frm, "txtMesajSayisi").Text)
            frm.Close()
        End Using
    End Sub

    ' A package sent now and one for tomorrow (waiting) are listed; the waiting one is cancelled and
    ' its credit comes back; the sent one's detail lists each number's state.
    <Fact>
    Public Sub StatusReportListsThePackagesCancelRefundsAWaitingOneAndDetailListsEachNumber()
        Gateway(10)
        ' The five answers are Yes and OK for each of the two sends, then Yes for the cancel
        ' question, so the cancel result is d.Texts(5).
        Using d As New Dialogs("Yes", "OK", "Yes", "OK", "Yes")
            Dim frm = SmsForm({"A", "5551110001", "Ali"}, {"A", "5551110002", "Can"})
            Send(frm, "Bugun", 0)
            Ctl(Of DevExpress.XtraEditors.CheckEdit)(frm, "ChkIleriTarih").Checked = True
            Ctl(Of DevExpress.XtraEditors.DateEdit)(frm, "txtIleriTarih").EditValue = Now.AddDays(1)
            Send(frm, "Yarin", 0)
            ' The status report is on the second tab page.
            Ctl(Of TabControl)(frm, "XtraTabControl1").SelectedIndex = 1
            Ctl(Of Button)(frm, "cmdSmsDurumKontrol").PerformClick()
            Dim v = View(frm, "grdList")
            Assert.Equal(2, v.RowCount)
            Assert.Equal({"GÖNDERİLDİ", "BEKLEMEDE"}, {v.GetRowCellValue(0, "SMSDURUM"), v.GetRowCellValue(1, "SMSDURUM")})
            Click(Cell(frm.grdList, 1, "cmdIleriTarihMesajIptal"))
            ' The waiting package had one message to each of two numbers, so 2 credits come back.
            Assert.Equal("İptal işlemi başarı ile gerçekleştirilmiştir.2 Adet Kontürünüz geri yüklenmiştir.", d.Texts(5))
            Click(Cell(frm.grdList, 0, "cmdSmsDetayDurum"))
            Dim detay = Rows(frm, "grdMesajDetay")
            Assert.Equal({"5551110001 BASARILI", "5551110002 BASARILI"}, detay.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1)))
            ' An error reply is shown, not read as report lines.
            Gateway(10, "degisti")
            Ctl(Of Button)(frm, "cmdSmsDurumKontrol").PerformClick()
            Click(Cell(frm.grdList, 0, "cmdSmsDetayDurum"))
            ' The refreshed list still has row 0 from before, and both the refresh and the detail
            ' show only the error reply.
            Assert.Equal({"23: Kullanıcı adı ya da parolanız hatalı.", "23: Kullanıcı adı ya da parolanız hatalı."}, d.Texts.Skip(6))
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub IncomingWindowPreselectsThe08TitleListsTodaysMessagesWithTheirTextOnScreenAndInPrintAndShowsAnErrorReply()
        Gateway(10)
        Login()
        Dim frm As New FrmGelenSMS
        Using d As New Dialogs()
            frm.Show()
            ' The 08 title is preselected, and the incoming messages stored under it are listed.
            Assert.Equal("08501112233", Ctl(Of DevExpress.XtraEditors.ComboBoxEdit)(frm, "txtSmsDefaultBaslik").EditValue)
            Ctl(Of Button)(frm, "cmdYenile").PerformClick()
            Dim dt = Rows(frm, "grdGelenMesaj")
            Assert.Equal({"905321234567", "Toplanti saat 3te"}, {dt.Rows.Cast(Of DataRow)().Single()("CepTelefon"), dt.Rows(0)("Mesaj")})
            ' The displayed grid cell is checked as well as the bound table.
            Assert.Equal("Toplanti saat 3te", Cell(Ctl(Of Control)(frm, "grdGelenMesaj"), 0, "Mesaj").Value)
            Dim printed As String() = Nothing
            ' The print preview opens on the click below; its first list item holds the printed
            ' row.
            d.Step(Of DevExpress.XtraPrinting.PrintPreviewFormEx)(Sub(p)
                                                                       printed = p.Controls.OfType(Of ListView)().Single().Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(i) i.Text).ToArray()
                                                                       p.Close()
                                                                   End Sub)
            Ctl(Of Button)(frm, "cmdYazdir").PerformClick()
            Assert.Contains("Toplanti saat 3te", printed)
            Gateway(10, "degisti")
            Ctl(Of Button)(frm, "cmdYenile").PerformClick()
            Assert.Equal({"23: Kullanıcı adı ya da parolanız hatalı."}, d.Texts)
        End Using
        frm.Close()
    End Sub
End Class
