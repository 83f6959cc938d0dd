Imports System.Reflection
Imports DevExpress.XtraCharts

' The bulk mail window's files, sending, sent list, bad addresses and chart, against the mail API
' and FTP stand-ins (FTP files land in $DATA/ftp/<key>, the API's state is $DATA/web/mail.json).
Public Class MailSendTests
    ''' <summary>
    ''' Set by Open from Login. Mails, the FTP folder paths and the setup SQL all rely on it.
    ''' </summary>
    Private Key As String

    ' Logs in, points the account's FTP settings at the stand-in (folder = key, web page
    ' http://dosya.example/<key>), runs the setup SQL (@p0 = key) and opens the mail window from
    ' the main menu.
    Private Function Open(ParamArray setup() As String) As FrmMailGonder
        Key = Login()
        Directory.CreateDirectory(Path.Combine(Data, "ftp", Key))
        ' @p0 is the key and @p1 is the FTP host with the port from FTP_PORT. SendFileBaslangic
        ' and SendFileBitis wrap the link list when files go into the body instead of being
        ' attached.
        Db("UPDATE TblMail_Kullanici SET FtpHost = @p1, FtpKullaniciAd = 'ftp', FtpSifre = 'ftp', FtpFolder = @p0, FtpWebSayfasi = 'http://dosya.example/' + @p0, SendFileBaslangic = '<table><tr>', SendFileBitis = '</tr></table>' WHERE ApiKey = @p0", Key, "127.0.0.1:" & Environment.GetEnvironmentVariable("FTP_PORT"))
        For Each s In setup
            Db(s, Key)
        Next
        ' Called after every setup statement has run, so whatever it loads reflects the changed
        ' account row.
        DBConn.PbKullaniciYukle()
        For Each f In Application.OpenForms.OfType(Of FrmMailGonder)().ToArray()
            f.Close() ' a window left open by another test would show that test's account
        Next
        Return Menu(Of FrmMailGonder)("cmdTopluMail")
    End Function

    ' Brings the control's tab pages to the front (a hidden button does not click) and clicks it.
    Private Shared Sub Press(frm As Form, name As String)
        Dim b = Ctl(Of Button)(frm, name)
        Dim c As Control = b
        Do While c IsNot Nothing
            ' Every TabPage among the button's ancestors is selected in its own TabControl, so
            ' nested pages are all brought to the front.
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = c
            c = c.Parent
        Loop
        b.PerformClick()
    End Sub

    Private Shared Function TempFile(name As String, size As Integer) As String
        ' Each file goes into its own new GUID-named folder, so the given file name is kept
        ' unchanged and repeated names do not collide.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"), name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        ' Byte values cycle from 0 to 250 and the count is exactly size, so 3000 gives a 3000-byte
        ' file whose uploaded length can be compared.
        IO.File.WriteAllBytes(file, Enumerable.Range(0, size).Select(Function(i) CByte(i Mod 251)).ToArray())
        Return file
    End Function

    ' The account's mails as the API stand-in recorded them.
    Private Function Mails() As Object
        Dim json = New Web.Script.Serialization.JavaScriptSerializer().DeserializeObject(IO.File.ReadAllText(Path.Combine(Data, "web", "mail.json")))
        ' The JSON keeps one entry per API key under "accounts", and the current Key selects this
        ' account's entry.
        Return json("accounts")(Key)
    End Function

    ' Answers the next file dialog: types the full paths into its file name box and presses Open.
    Private Class FilePick
        Implements IDisposable
        Private ReadOnly Names As String
        Private WithEvents Tmr As New Timer With {.Interval = 30}

        Public Sub New(ParamArray files() As String)
            ' A single file is typed bare. Several files are each quoted and joined with spaces,
            ' the multi-select form of the file name box; two files a and b become "a" "b"
            ' including the quotes.
            Names = If(files.Length = 1, files(0), String.Join(" ", files.Select(Function(f) """" & f & """")))
            Tmr.Start()
        End Sub

        Private Sub Tmr_Tick(sender As Object, e As EventArgs) Handles Tmr.Tick
            ' The file dialog appears in OpenForms as an instance of this nested type and is
            ' matched by its full name.
            Dim dlg = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm")
            If dlg Is Nothing Then Return
            ' The timer stops at the first dialog found, so each FilePick answers exactly one
            ' dialog.
            Tmr.Stop()
            Dim all = dlg.Controls.Cast(Of Control)()
            ' The exact-type check skips ComboBox subclasses; the plain drop-down one is the file
            ' name box.
            all.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Names
            all.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Tmr.Dispose()
        End Sub
    End Class

    ' Points the program's mail API address at a closed port until disposed, as when the network fails.
    Private Class ApiDown
        Implements IDisposable
        ''' <summary>
        ''' Reaches the program assembly's My.Settings default instance through reflection, and the
        ''' next field keeps the original address for Dispose.
        ''' </summary>
        Private ReadOnly Settings As Configuration.ApplicationSettingsBase = GetType(FrmMailGonder).Assembly.GetType("MailSystem.My.MySettings").GetProperty("Default").GetValue(Nothing)
        Private ReadOnly Address As Object = Settings("MailApiAdresi")

        Public Sub New()
            ' Port 1 on loopback is expected to refuse connections, so every mail API call fails
            ' at once.
            Settings("MailApiAdresi") = "http://127.0.0.1:1"
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Putting the saved address back lets the later steps and tests reach the API again.
            Settings("MailApiAdresi") = Address
        End Sub
    End Class

    <Fact>
    Public Sub FileAttachedGoesUpByFtpAndIsRemovedImageGoesUpIntoTheBody()
        Dim frm = Open()
        Try
            ' Both helpers live for the duration of the press: their timers answer the file dialog
            ' and any message box while the click is running.
            Using d As New Dialogs(), p As New FilePick(TempFile("rapor.pdf", 3000))
                Press(frm, "cmdDosyaEkle")
            End Using
            ' The uploaded length equals the written 3000 bytes, so the whole file reached the
            ' account's FTP folder.
            Assert.Equal(3000, New FileInfo(Path.Combine(Data, "ftp", Key, "rapor.pdf")).Length)
            Dim files = Rows(frm, "grdDosyalar")
            ' A 3000-byte file is listed with Boyut "3".
            Assert.Equal("3", files.Rows(0)("Boyut"))
            ' LinkYolu holds a ready-made table cell whose link joins the FTP web page setting
            ' with the file name.
            Assert.Equal("<td><a href=""http://dosya.example/" & Key & "/rapor.pdf"">rapor.pdf</a></td>", files.Rows(0)("LinkYolu"))
            ' Removing the file's row leaves the file grid empty.
            Click(Cell(frm.grdDosyalar, 0, "cmdIptal"))
            Assert.Equal(0, files.Rows.Count)

            Using p As New FilePick(TempFile("logo.png", 500))
                ' The editor toolbar's image button uploads the picture to the same folder and
                ' puts an img tag pointing at it into the body.
                frm.txtMailHTML.Toolbar2.Items("cmdmailResimekle").PerformClick()
            End Using
            Assert.True(IO.File.Exists(Path.Combine(Data, "ftp", Key, "logo.png")))
            Assert.Contains("<img src=""http://dosya.example/" & Key & "/logo.png"">", frm.txtMailHTML.BodyHtml)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FailedUploadLeavesTheFileOut()
        ' The folder named here is never created on the FTP side, so the upload fails.
        Dim frm = Open("UPDATE TblMail_Kullanici SET FtpFolder = 'yok' WHERE ApiKey = @p0")
        Try
            Using d As New Dialogs(), p As New FilePick(TempFile("rapor.pdf", 100))
                Press(frm, "cmdDosyaEkle")
                ' Exactly one message reports the failure, and the file grid gets no row.
                Assert.Single(d.Texts)
            End Using
            Assert.Equal(0, Rows(frm, "grdDosyalar").Rows.Count)
        Finally
            frm.Close()
        End Try
    End Sub

    ' Groups G1 and G2 (ali@x.com in both, a bounced gone@y.invalid and a red-lined kara@x.com in
    ' G1) ticked into the pool; gone@y.invalid bounced in an earlier mail.
    Private Function OpenWithPool(ParamArray setup() As String) As FrmMailGonder
        Dim frm = Open(setup.Concat({"INSERT INTO TblMail_RedLine (ApiKey, BouncedMail, BouncedDurum) VALUES (@p0, 'kara@x.com', 'KaraListe')",
            "INSERT INTO TblMail_MailList (ApiKey, GrupAd, EMailAdres, AdSoyad) VALUES (@p0, 'G1', 'ali@x.com', 'Ali'), (@p0, 'G1', 'gone@y.invalid', 'Eski'), (@p0, 'G1', 'kara@x.com', 'Kara'), (@p0, 'G2', 'ali@x.com', 'Ali'), (@p0, 'G2', 'veli@x.com', 'Veli')"}).ToArray())
        Api(Key, "/mailer/send", "to", "gone@y.invalid", "subject", "Eski")
        Dim groups = View(frm, "grdMailGrup")
        ' Every group row is ticked, so both groups are added to the pool.
        For h = 0 To groups.RowCount - 1
            groups.SetRowCellValue(h, "Secim", 1)
        Next
        Press(frm, "cmdSeciliGruplarEkle")
        Return frm
    End Function

    ' Attaches rapor.pdf, types the subject "Duyuru" and the body and sends, answering Yes; returns
    ' the message texts.
    Private Shared Function Send(frm As FrmMailGonder, body As String) As List(Of String)
        Using p As New FilePick(TempFile("rapor.pdf", 2000))
            Press(frm, "cmdDosyaEkle")
        End Using
        Ctl(Of Control)(frm, "txtMailKonu").Text = "Duyuru"
        frm.txtMailHTML.BodyHtml = body
        ' The Dialogs is created after the upload, so its Yes answers the send confirmation and
        ' its texts cover only the send.
        Using d As New Dialogs("Yes")
            Press(frm, "cmdSendMail")
            Return d.Texts
        End Using
    End Function

    <Fact>
    Public Sub MailGoesOnceToEachUnsuppressedAddressFilledAndWithFilesUnderTheJustSavedSenderNameAndIsLogged()
        Dim frm = OpenWithPool()
        Try
            Ctl(Of Control)(frm, "txtApiGonderimAd").Text = "Örnek Kampanya Ekibi"
            ' Saving the sender name asks for a confirmation, answered Yes, before anything is
            ' sent.
            Using d As New Dialogs("Yes")
                Press(frm, "btnOnay")
            End Using
            ' The pool holds five entries with one address present twice, yet the confirmation
            ' counts two: the duplicate is dropped, and the bounced and red-lined addresses are
            ' left out.
            Assert.Equal({"2. Adet Mail Göndermek İstediğinize Emin misiniz?", "Mail Başarı İle Gönderilmiştir. Durum Raporundan Kontrol Edebilirsiniz."}, Send(frm, "<p>Merhaba {AdSoyad}</p>"))
            Dim acc = Mails()
            ' Index 1 is used because index 0 is the earlier mail sent in OpenWithPool.
            Dim mail = acc("mails")(1)
            Assert.Equal("Örnek Kampanya Ekibi", mail("fromName"))
            Assert.Equal({"ali@x.com", "veli@x.com"}, CType(mail("recipients"), Object()).Select(Function(r) r("to")))
            ' {AdSoyad} is replaced for each recipient with that address's name from the mail
            ' list.
            Assert.Equal({"<p>Merhaba Ali</p>", "<p>Merhaba Veli</p>"}, CType(mail("recipients"), Object()).Select(Function(r) r("bodyHtml")))
            ' The attachment id is looked up in the account's uploads and resolves back to the
            ' file name.
            Assert.Equal("rapor.pdf", acc("uploads")(mail("attachments")(0)))
            Dim sent = Db("SELECT * FROM TblMail_Gonderiler WHERE ApiKey = @p0", Key)
            ' The log row keeps the body with its placeholder unreplaced, each attachment id
            ' followed by ";", and the API's mail id as DurumKod.
            Assert.Equal({"Duyuru", "<p>Merhaba {AdSoyad}</p>", mail("attachments")(0) & ";", mail("id")}, {sent.Rows(0)("Konu"), sent.Rows(0)("BodyText"), sent.Rows(0)("Dosyalar"), sent.Rows(0)("DurumKod")})
            Assert.Equal("rapor.pdf", Db("SELECT DosyaAd FROM TblMail_GonderilenDosya WHERE MailKayitID = @p0", sent.Rows(0)("KayitID")).Rows(0)(0))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ShortSubjectAndEmptyPoolAreRefusedLinksGoInTheBodyWhenFilesAreNotAttached()
        ' With DosyaCalismaTip 0, files go into the body as links instead of being attached.
        Dim frm = Open("UPDATE TblMail_Kullanici SET DosyaCalismaTip = 0 WHERE ApiKey = @p0")
        Try
            Using d As New Dialogs()
                ' A four-letter subject is refused before the pool is checked; the longer subject
                ' then fails on the empty pool.
                Ctl(Of Control)(frm, "txtMailKonu").Text = "Kisa"
                Press(frm, "cmdSendMail")
                Ctl(Of Control)(frm, "txtMailKonu").Text = "Duyuru"
                Press(frm, "cmdSendMail")
                Assert.Equal({"Lütfen mail konusunu giriniz.", "Lütfen mail seçimi yapınız."}, d.Texts)
            End Using
        Finally
            frm.Close()
        End Try
        frm = OpenWithPool("UPDATE TblMail_Kullanici SET DosyaCalismaTip = 0 WHERE ApiKey = @p0")
        Try
            Send(frm, "<p>Merhaba</p>")
            Dim mail = Mails()("mails")(1)
            ' The link cell sits between the start and end fragments set in Open, followed by <br>
            ' and then the body.
            Assert.Equal("<table><tr> <td><a href=""http://dosya.example/" & Key & "/rapor.pdf"">rapor.pdf</a></td> </tr></table><br><p>Merhaba</p>", mail("bodyHtml"))
            Assert.Empty(mail("attachments"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SentMailGetsItsStatusSavedAndLoadsBackWithItsFiles()
        Dim frm = Open()
        Try
            ' Sends to three addresses directly through the API, the last one in an invalid
            ' domain, and then records two opens and one click, so the status check has figures to
            ' save.
            Dim id = Api(Key, "/mailer/send", "to", "ali@x.com;veli@x.com;yok@y.invalid", "subject", "Duyuru")
            For Each hit In {"open?to=ali@x.com", "open?to=veli@x.com", "click?to=ali@x.com"}
                Call New Net.WebClient().DownloadString(Web & "/stand-in/" & hit)
            Next
            ' SCOPE_IDENTITY returns the new KayitID, which links the file row and is used to read
            ' the saved status back.
            Dim kayit = Db("INSERT INTO TblMail_Gonderiler (ApiKey, Konu, Tarih, BodyText, Dosyalar, DurumKod) VALUES (@p0, 'Duyuru', @p1, '<p>Merhaba</p>', '', @p2); SELECT SCOPE_IDENTITY()", Key, Now, id).Rows(0)(0)
            Db("INSERT INTO TblMail_GonderilenDosya (ApiKey, MailKayitID, Dosyalar, DosyaAd, Boyut) VALUES (@p0, @p1, '/tmp/rapor.pdf', 'rapor.pdf', '2')", Key, kayit)
            Press(frm, "cmdGonderimListesi")
            Assert.Equal("Duyuru", Rows(frm, "grdGonderilmisListe").Rows.Cast(Of DataRow)().Single()("Konu"))
            Using d As New Dialogs()
                ' When the API answers, the status check saves the figures without showing any
                ' box.
                Click(Cell(frm.grdGonderilmisListe, 0, "cmdGonderiKontrol"))
                Assert.Empty(d.Texts)
            End Using
            Dim r = Db("SELECT Durum, Gonderilen, Teslim, Hatali, Acilan, LinkTiklanan, Beklemede FROM TblMail_Gonderiler WHERE KayitID = @p0", kayit).Rows(0)
            Assert.Equal({"complete", 3, 2, 1, 3, 1, 0}, r.ItemArray)
            ' With the API unreachable, the same check shows exactly one message.
            Using d As New Dialogs(), down As New ApiDown()
                Click(Cell(frm.grdGonderilmisListe, 0, "cmdGonderiKontrol"))
                Assert.StartsWith("Seçili paketin durum kaydını alamazsınız.", d.Texts.Single())
            End Using
            ' cmdMailGetir loads the sent mail's subject, body and file list back into the editor.
            Click(Cell(frm.grdGonderilmisListe, 0, "cmdMailGetir"))
            Assert.Equal("Duyuru", Ctl(Of Control)(frm, "txtMailKonu").Text)
            Assert.Equal("<p>Merhaba</p>", frm.txtMailHTML.BodyHtml)
            Assert.Equal("rapor.pdf", Rows(frm, "grdDosyalar").Rows.Cast(Of DataRow)().Single()("DosyaAd"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BadAddressListsDeliveryLogRedLineRefreshAndTakeBack()
        ' The red line starts with one black-listed entry and one no-mailbox entry.
        Dim frm = Open("INSERT INTO TblMail_RedLine (ApiKey, BouncedMail, BouncedDurum) VALUES (@p0, 'eski@z.com', 'KaraListe'), (@p0, 'eski2@z.com', 'NoMailbox')")
        Try
            ' The local parts name the failure kinds the API reports for these addresses. The last
            ' two addresses are then marked as a complaint and an unsubscribe.
            Api(Key, "/mailer/send", "to", "DNSProblem@y.invalid;Timeout@y.invalid;Spam@y.invalid;sikayet@x.com;iptal@x.com", "subject", "Duyuru")
            Call New Net.WebClient().DownloadString(Web & "/stand-in/complain?to=sikayet@x.com")
            Call New Net.WebClient().DownloadString(Web & "/stand-in/unsubscribe?to=iptal@x.com")
            Press(frm, "cmdHataliMailList")
            ' The list shows addresses in lower case. All three delivery failures share one text;
            ' the complaint and the unsubscribe each have their own.
            Assert.Equal({"dnsproblem@y.invalid Karşılığı olmayan mail", "timeout@y.invalid Karşılığı olmayan mail", "spam@y.invalid Karşılığı olmayan mail", "sikayet@x.com Spam İşaretli Mail", "iptal@x.com Abonelik İptal"},
                         Rows(frm, "grdHataliMailList").Rows.Cast(Of DataRow)().Select(Function(x) x(0) & " " & x(1)))
            Press(frm, "cmdGonderimDurum")
            Assert.Equal(5, Rows(frm, "grdDetayliMailDurumlari").Rows.Count)
            ' After two refreshes the red line holds the black-listed entry plus the DNS and spam
            ' failures, once each. The earlier no-mailbox entry is gone, and the timeout is not
            ' added.
            Press(frm, "cmdRedLine")
            Press(frm, "cmdRedLine")
            Dim red = Function() Db("SELECT BouncedMail, BouncedDurum FROM TblMail_RedLine WHERE ApiKey = @p0 ORDER BY MailDurumID", Key).Rows.Cast(Of DataRow)().Select(Function(x) x(0) & " " & x(1)).ToArray()
            Dim listed = {"eski@z.com KaraListe", "DNSProblem@y.invalid DNSProblem", "Spam@y.invalid Spam"}
            Assert.Equal(listed, red())
            ' With the API down, each of the two buttons shows one message. The red line is
            ' checked unchanged afterwards.
            Using d As New Dialogs(), down As New ApiDown()
                Press(frm, "cmdGonderimDurum")
                Press(frm, "cmdRedLine")
                Assert.Equal(2, d.Texts.Count)
            End Using
            Assert.Equal(listed, red())
            Using d As New Dialogs("Yes")
                ' Row 0 of the detailed list is the black-listed entry. Taking it back after the
                ' Yes removes it from the red line.
                Click(Cell(frm.grdDetayliHataliMailList, 0, "cmd2SeviyeSil"))
            End Using
            Assert.Equal({"DNSProblem@y.invalid DNSProblem", "Spam@y.invalid Spam"}, red())
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChartHasOneSeriesPerStatusOfTheSentMails()
        Dim frm = Open()
        Try
            ' Two complete mails fall on the same day, and one mail still in progress falls on the
            ' next day.
            Db("INSERT INTO TblMail_Gonderiler (ApiKey, Konu, Tarih, Durum, Gonderilen) VALUES (@p0, 'A', @p1, 'complete', 5), (@p0, 'B', @p1, 'complete', 3), (@p0, 'C', @p2, 'in progress', 4)", Key, #12/1/2026 10:00#, #12/2/2026 9:00#)
            Press(frm, "SimpleButton1")
            Dim chart = Ctl(Of ChartControl)(frm, "chartDurum").Controls.OfType(Of ChartControl)().Single()
            ' The chart's series are read through its non-public Data method; each item pairs a
            ' series name with its points.
            Dim series = CType(GetType(ChartControl).GetMethod("Data", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(chart, Nothing), IEnumerable).Cast(Of Object)()
            ' Values are summed per status and day, so the two complete mails give 5 + 3 = 8 on
            ' their shared day.
            Assert.Equal({"Durum: complete 2026-12-01=8", "Durum: in progress 2026-12-02=4"}, series.Select(Function(x) x.Item1 & " " & String.Join(",", CType(x.Item2, IEnumerable).Cast(Of Object)().Select(Function(pt) pt.Item1 & "=" & pt.Item2))))
        Finally
            frm.Close()
        End Try
    End Sub
End Class
