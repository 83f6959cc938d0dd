' Composes and sends bulk mail through an HTTP mail API for the account identified by GlApiKey,
' with attachments and the logging of each send. On load the form builds its working tables, loads
' mail groups and signatures, and copies the sender address and name from the first row of
' dtKullanici into shared fields that SendEmail later reads. Picked files are uploaded to FTP and
' collected in dtDosyalar. SendEmail then either uploads each file as an API attachment or writes
' its link into the HTML body, depending on DosyaCalismaTip. When the body holds merge
' placeholders, a CSV of recipients built from dtGonderiList is uploaded first and passed as the
' data source, and each send is recorded with its files by PbGonderilenler.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Collections.Specialized
Imports Araclar

Partial Public Class FrmMailGonder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Files chosen for the current mail; GetTable adds its columns, and cmdDosyaEkle_Click adds a
    ''' row only after that file's FTP upload succeeds.
    ''' </summary>
    Dim dtDosyalar As New DataTable
    Dim DtMailGrup As New DataTable
    Dim DtHatali As New DataTable
    Dim dtDetayliHatali As New DataTable
    Dim dtGonderilenMailler As New DataTable
    Dim dtApiImza As New DataTable
    ''' <summary>
    ''' Recipient rows read by SendEmail's merge step; it needs the columns EMailAdres, AdSoyad,
    ''' FirmaAd and OzelAlan1 to OzelAlan5.
    ''' </summary>
    Dim dtGonderiList As New DataTable

    ''' <summary>
    ''' Set in the Load handler and sent by SendEmail as from and from_name; before Load runs they
    ''' are still empty.
    ''' </summary>
    Public Shared GONDEREN As String = ""
    Public Shared GONDERENADI As String = ""

    ''' <summary>
    ''' The culture is fixed to en-US before InitializeComponent, so the date text and display
    ''' formats set in Load are written and read with that culture.
    ''' </summary>
    Public Sub New()
        Araclar.ClsAktif.AktifCulture = New Globalization.CultureInfo("en-US")
        System.Threading.Thread.CurrentThread.CurrentCulture = Araclar.ClsAktif.AktifCulture
        System.Threading.Thread.CurrentThread.CurrentUICulture = Araclar.ClsAktif.AktifCulture
        Application.CurrentCulture = Araclar.ClsAktif.AktifCulture

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Loads the signature rows of the current API key into dtApiImza; apostrophes in the key are
    ''' doubled so the value stays one SQL string literal.
    ''' </summary>
    Private Sub PbImzaGetir()
        ' Imza Adresi Çekiliyor

        Dim strSql As String = "Select * From TblMail_MailImza " & _
               "Where ApiKey ='" & Replace(GlApiKey, "'", "''") & "'"

        dtApiImza = oFactory.DataAdapter(CommandType.Text, strSql).Tables(0)
    End Sub

    Private Sub FrmMailGonder_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        dtGonderiList = GetMailDataTable()

        ' GetTable must run only once, because adding a column name that already exists in a
        ' DataTable throws DuplicateNameException.
        dtDosyalar = GetTable()

        ' Mail Grup Başlıkları Çekiliyor.
        PbMailGruplariYukle()

        ' Hatalı Mailler Çekiliyor.
        Pb2SeviyeHataliYukle()

        ' The pattern uses en-US style month/day order and an AM/PM marker, matching the culture
        ' set in the constructor.
        KrBasTarih.Properties.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"

        KrBitTarih.Properties.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"

        ' The default range runs from two days ago to one day ahead; for example, opened on the
        ' 10th, it covers the 8th to the 11th at the current time.
        KrBasTarih.Text = DateAdd(DateInterval.Day, -2, Now)
        KrBitTarih.Text = DateAdd(DateInterval.Day, 1, Now)

        ' dtKullanici must hold at least one row; its first row is the user whose settings drive
        ' sending, FTP and logging throughout the form.
        GONDEREN = dtKullanici.Rows(0).Item("ApiMailAdres")
        GONDERENADI = dtKullanici.Rows(0).Item("ApiGonderimAd")

        txtMailHTML.ToolbarItemOverrider.ToolbarItems.Image.Visible = False
        PbImzaGetir()

        ' The member-list and bad-address buttons are hidden when the user row has no UYS database
        ' connection value.
        If IsDBNull(dtKullanici.Rows(0).Item("UYSVeritabaniBaglanti")) Then
            cmdUyeListesi.Visible = False
            cmdUysHataliMailDuzelt.Visible = False
        End If

        txtApiGonderimAd.Text = GLCODE.NzStr(dtKullanici.Rows(0).Item("ApiGonderimAd"), "")
    End Sub
    ''' <summary>
    ''' Adds columns to dtDosyalar, DtHatali and dtGonderilenMailler and returns dtDosyalar, which
    ''' the caller stores back into the same field.
    ''' </summary>
    Public Function GetTable() As DataTable
        ' Gönderilecek Tablonun Column ları yapılandırılıyor.
        dtDosyalar.Columns.Add("Dosyalar", Type.GetType("System.String"))
        dtDosyalar.Columns.Add("DosyaAd", Type.GetType("System.String"))
        dtDosyalar.Columns.Add("Boyut", Type.GetType("System.String"))
        dtDosyalar.Columns.Add("Ftp", Type.GetType("System.String"))
        dtDosyalar.Columns.Add("LinkYolu", Type.GetType("System.String"))

        ' Hatalı Mailler Tablosunun Kolonları düzenleniyor. 
        DtHatali.Columns.Add("HataliMailler", Type.GetType("System.String"))
        DtHatali.Columns.Add("HataSebebi", Type.GetType("System.String"))

        ' gönderilenmailler
        dtGonderilenMailler.Columns.Add("Deger1")
        dtGonderilenMailler.Columns.Add("Deger2")
        dtGonderilenMailler.Columns.Add("Deger3")
        dtGonderilenMailler.Columns.Add("Deger4")
        dtGonderilenMailler.Columns.Add("Deger5")
        dtGonderilenMailler.Columns.Add("Deger6")
        dtGonderilenMailler.Columns.Add("Deger7")
        dtGonderilenMailler.Columns.Add("Deger8")
        dtGonderilenMailler.Columns.Add("Deger9")

        Return dtDosyalar
    End Function

    ''' <summary>
    ''' Uploads each picked file to the user's FTP folder and records its local path, size, FTP URL
    ''' and HTML link; a file whose upload fails is not listed.
    ''' </summary>
    Private Sub cmdDosyaEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDosyaEkle.Click
        Dim dosyaYol As String
        Dim dosya As String
        Dim rw As DataRow
        Dim byt As Double
        Dim yuklendi As Boolean


        Dim dialog As New OpenFileDialog()
        Dim sVal As String = String.Empty

        dialog.Filter = "All files (*.*)|*.*"

        dialog.FilterIndex = 1

        dialog.Multiselect = True
        ' The grid is bound before the dialog opens, so rows added in the loop appear as each
        ' upload finishes.
        grdDosyalar.DataSource = dtDosyalar


        If dialog.ShowDialog() = DialogResult.OK Then
            For Each dosya In dialog.FileNames
                rw = dtDosyalar.NewRow()
                rw("Dosyalar") = dosya

                ' The size is kept in kilobytes; Math.Round rounds halves to even, so 1536 bytes
                ' (1.5) gives 2 and 2560 bytes (2.5) also gives 2.
                byt = (New IO.FileInfo(dosya).Length / 1024)
                rw("Boyut") = Math.Round(byt, 0)
                ' The substring keeps the path separator, and Mid from position 2 drops it and caps the
                ' name at 100 characters. For example, "docs" + the platform's path separator + "rapor.pdf"
                ' gives "rapor.pdf".
                rw("DosyaAd") = Mid(dosya.Substring(dosya.LastIndexOf(IO.Path.DirectorySeparatorChar)), 2, 100)

                ' The FTP path and the link both use this converted name, so the link points to
                ' the same file name that was uploaded.
                sVal = FcMailDuzelt(Mid(dosya.Substring(dosya.LastIndexOf(IO.Path.DirectorySeparatorChar)), 2, 100))

                dosyaYol = "ftp://" & dtKullanici.Rows(0).Item("FtpHost") & "/" & dtKullanici.Rows(0).Item("FtpFolder") & "/" & sVal

                yuklendi = UploadFile(dosya, dosyaYol, dtKullanici.Rows(0).Item("FtpKullaniciAd"), dtKullanici.Rows(0).Item("FtpSifre"))
                rw("Ftp") = dosyaYol
                ' Stores a ready HTML table cell linking to the file under the user's web page
                ' base; SendEmail joins these cells when files go by link.
                rw("LinkYolu") = "<td><a href=""" & dtKullanici.Rows(0).Item("FtpWebSayfasi") & "/" & sVal & """>" & sVal & "</a></td>"
                If yuklendi Then
                    dtDosyalar.Rows.Add(rw)
                End If
                ' Lets the form repaint and handle input between uploads of several files.
                Application.DoEvents()
            Next
        End If
    End Sub

    ''' <summary>
    ''' AcceptChanges removes the deleted rows from the Rows collection, so SendEmail and
    ''' PbGonderilenler, which index rows by count, do not reach a deleted row and throw.
    ''' </summary>
    Private Sub cmdIptal_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdIptal.ButtonClick
        grdDosyalarList.DeleteSelectedRows()
        dtDosyalar.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Maps the Turkish lowercase letters and the dotted capital İ to ASCII lowercase; other
    ''' capitals stay as they are, so "İşçi Ödev.pdf" becomes "isci Ödev.pdf".
    ''' </summary>
    Private Function FcMailDuzelt(ByVal LcMail As String) As String
        LcMail = Replace(LcMail, "ı", "i")
        LcMail = Replace(LcMail, "İ", "i")
        LcMail = Replace(LcMail, "ş", "s")
        LcMail = Replace(LcMail, "ğ", "g")
        LcMail = Replace(LcMail, "ü", "u")
        LcMail = Replace(LcMail, "ö", "o")
        LcMail = Replace(LcMail, "ç", "c")

        Return LcMail
    End Function
    ''' <summary>
    ''' Returns one row per group with its address count; the constant Secim column gives each group
    ''' a selection value that starts at 0.
    ''' </summary>
    Private Sub PbMailGruplariYukle()

        ' DtMailGrup Tablosundan dublike kayıtları almamak için
        Dim strsql As String = "Select 0 As Secim," & _
                               "GrupAd," & _
                               "Count(KayitID) as Sayisi" & _
                               " From TblMail_MailList Where ApiKey ='" & Replace(GlApiKey, "'", "''") & "' " & _
                               " Group By GrupAd"

        DtMailGrup = oFactory.DataAdapter(CommandType.Text, strsql).Tables(0)
        grdMailGrup.DataSource = DtMailGrup
    End Sub

    ''' <summary>
    ''' Unlike FcMailDuzelt it keeps letter case, so "Şube Çizelge.pdf" becomes "Sube Cizelge.pdf".
    ''' </summary>
    Public Shared Function FcKarakterDuzelt(ByVal LcMesaj As String) As String
        Dim s As String = LcMesaj
        s = s.Replace("Ü", "U")
        s = s.Replace("ü", "u")
        s = s.Replace("Ö", "O")
        s = s.Replace("ö", "o")
        s = s.Replace("İ", "I")
        s = s.Replace("ı", "i")
        s = s.Replace("Ş", "S")
        s = s.Replace("ş", "s")
        s = s.Replace("Ğ", "G")
        s = s.Replace("ğ", "g")
        s = s.Replace("Ç", "C")
        s = s.Replace("ç", "c")

        Return s
    End Function
    ''' <summary>
    ''' Posts a form to the API's send endpoint, logs the send through PbGonderilenler and returns
    ''' the raw response text decoded as UTF-8.
    ''' </summary>
    Public Function SendEmail(ByVal [to] As String, ByVal subject As String, ByVal bodyText As String, ByVal bodyHtml As String) As String
        Dim wClient As New WebClient()

        Dim values As New NameValueCollection()
        ' The same key is sent as both username and api_key.
        values.Add("username", GlApiKey)
        values.Add("api_key", GlApiKey)
        values.Add("from", GONDEREN)
        values.Add("from_name", GONDERENADI)
        values.Add("subject", subject)

        values.Add("to", [to])
        Dim sVal As String
        Dim sDosya As String = String.Empty

        ' InStr gives 0 when a placeholder is absent and its position otherwise; Or over these
        ' integers is nonzero, and so True, when any one placeholder is present.
        If InStr(bodyHtml, _
                         "{AdSoyad}") Or InStr(bodyHtml, "{FirmaAd}") Or InStr(bodyHtml, "{OzelAlan1}") Or InStr(bodyHtml, "{OzelAlan2}") Or InStr(bodyHtml, "{OzelAlan3}") Or InStr(bodyHtml, "{OzelAlan4}") Or InStr(bodyHtml, "{OzelAlan5}") Then

            ' The projected rows compare on all eight values, so Distinct keeps one row for
            ' recipients whose rows are identical.
            Dim dtKisi = (From dt In dtGonderiList
                          Select EMailAdres = dt("EMailAdres"),
                                 AdSoyad = dt("AdSoyad"),
                                 FirmaAd = dt("FirmaAd"),
                                 OzelAlan1 = dt("OzelAlan1"),
                                 OzelAlan2 = dt("OzelAlan2"),
                                 OzelAlan3 = dt("OzelAlan3"),
                                 OzelAlan4 = dt("OzelAlan4"),
                                 OzelAlan5 = dt("OzelAlan5")
                         ).Distinct.ToList

            ' Header row of the merge CSV; each # becomes a double quote, so every column name is
            ' quoted.
            Dim sAlan As String = "#ToEmail#,#AdSoyad#,#FirmaAd#,#OzelAlan1#,#OzelAlan2#,#OzelAlan3#,#OzelAlan4#,#OzelAlan5#"
            Dim sKarakter As String
            sKarakter = ControlChars.Quote
            sAlan = Replace(sAlan, "#", sKarakter)


            For Each rw In dtKisi.ToList
                Dim Adresler As String = rw.EMailAdres.ToString
                Dim i As Integer
                ' A row may hold several addresses separated by semicolons; each gets its own line
                ' with the row's fields.
                Dim s As String() = Adresler.Split(New Char() {";"c})
                For i = 0 To s.Count - 1
                    ' Each field is quoted and comma separated, with a single space as the
                    ' fallback value, giving eight columns that match the header.
                    sAlan += vbNewLine & sKarakter & NzStrBosluk(s(i), " ") & sKarakter & ","
                    sAlan += sKarakter & NzStrBosluk(rw.AdSoyad, " ") & sKarakter & ","
                    sAlan += sKarakter & NzStrBosluk(rw.FirmaAd, " ") & sKarakter & ","
                    sAlan += sKarakter & NzStrBosluk(rw.OzelAlan1, " ") & sKarakter & ","
                    sAlan += sKarakter & NzStrBosluk(rw.OzelAlan2, " ") & sKarakter & ","
                    sAlan += sKarakter & NzStrBosluk(rw.OzelAlan3, " ") & sKarakter & ","
                    sAlan += sKarakter & NzStrBosluk(rw.OzelAlan4, " ") & sKarakter & ","
                    sAlan += sKarakter & NzStrBosluk(rw.OzelAlan5, " ") & sKarakter
                Next
            Next

            ' The file goes to the user's temporary folder, which always exists.
            Dim strDosyaAd As String = Path.Combine(Path.GetTempPath(), "test.csv")
            System.IO.File.WriteAllText(strDosyaAd, sAlan)
            sAlan = File.ReadAllText(strDosyaAd)
            Dim fileName As String = "test.csv"
            ' ContentLength is the UTF-8 byte count, not the character count, so Turkish letters
            ' that take two bytes are sized correctly.
            Dim ms As MemoryStream = New MemoryStream(Encoding.UTF8.GetBytes(sAlan))
            ' Same upload endpoint as UploadAttachment, always under the file name test.csv.
            Dim req As WebRequest = WebRequest.Create(My.Settings.MailApiAdresi & "/attachments/upload?username=" & GlApiKey & "&api_key=" & GlApiKey & "&file=" & fileName)
            req.Method = "PUT"
            req.ContentLength = ms.Length
            Dim dStream As Stream = req.GetRequestStream()
            ms.CopyTo(dStream, 4096)
            dStream.Close()
            ms.Close()

            Dim webResponse As WebResponse = req.GetResponse()
            Dim result As String = New StreamReader(webResponse.GetResponseStream(), Encoding.UTF8).ReadToEnd()
            webResponse.Close()

            ' The upload's response text is passed unchanged as the send request's data_source.
            values.Add("data_source", result)

        End If
        Dim sDosyalinkYolu As String = String.Empty
        ' DosyaCalismaTip 1 sends each file as an API attachment and collects the returned values
        ' joined with semicolons; any other value collects the file's HTML link instead.
        For i As Integer = 0 To dtDosyalar.Rows.Count - 1
            If dtKullanici.Rows(0).Item("DosyaCalismaTip") = 1 Then
                Dim ekAdi As String = FcKarakterDuzelt(dtDosyalar.Rows(i).Item("DosyaAd"))
                sVal = UploadAttachment(dtDosyalar.Rows(i).Item("Dosyalar"), ekAdi)
                sDosya += sVal & ";"
            Else
                ' Mail Body Html verisi geliyor. Eklenn dosyalar buraya eklenmiş oluyor. Kullanıcının tercihine göre.
                sDosyalinkYolu += dtDosyalar.Rows(i).Item("LinkYolu")
            End If

        Next
        ' Attchmet alanın boyutu ElasticMail tarafından 8 MB makskimum değer olarak tutulduğu için. body html kullanılıyor.

        If sDosyalinkYolu.Length > 5 And dtKullanici.Rows(0).Item("DosyaCalismaTip") = 0 Then
            ' Reached only for DosyaCalismaTip 0 with links collected; the links sit between the
            ' user's start and end texts above the original body.
            Dim sBaslangic As String = dtKullanici.Rows(0).Item("SendFileBaslangic")
            Dim sSon As String = dtKullanici.Rows(0).Item("SendFileBitis")
            bodyHtml = sBaslangic & " " & sDosyalinkYolu & " " & sSon & "<br>" & bodyHtml

        End If

        If bodyHtml IsNot Nothing Then
            values.Add("body_html", bodyHtml)
        End If
        If bodyText IsNot Nothing Then
            values.Add("body_text", bodyText)
        End If
        ' sDosya stays empty when no file went the attachment route, and the attachments field is
        ' then left out.
        If sDosya.Length > 5 Then
            values.Add("attachments", sDosya)
        End If

        ' UploadValues throws on an error status, so a failed send is neither logged nor returned.
        Dim response As Byte() = wClient.UploadValues(My.Settings.MailApiAdresi & "/mailer/send", values)
        ' The log takes its subject and body from the form's controls rather than from the
        ' parameters, and stores the API's response text as the status.
        PbGonderilenler(txtMailKonu.Text, txtMailHTML.BodyHtml, sDosya, Encoding.UTF8.GetString(response))
        Return Encoding.UTF8.GetString(response)

    End Function

    ''' <summary>
    ''' Streams a local file to the API's upload endpoint with PUT and returns the response text,
    ''' which SendEmail joins into the attachments field.
    ''' </summary>
    Public Shared Function UploadAttachment(ByVal filepath As [String], ByVal filename As [String]) As [String]
        Dim dStream As Stream
        Dim req As WebRequest
        Dim webResponse As WebResponse

        Dim filestream As FileStream = System.IO.File.OpenRead(filepath)

        Try
            req = WebRequest.Create(My.Settings.MailApiAdresi & "/attachments/upload?username=" & GlApiKey & "&api_key=" & GlApiKey & "&file=" & filename)
            req.Method = "PUT"
            req.ContentLength = filestream.Length
            dStream = req.GetRequestStream()
            filestream.CopyTo(dStream, 4096)
            dStream.Close()
        Finally
            ' The file is closed even when creating or writing the request fails.
            filestream.Close()
        End Try

        webResponse = req.GetResponse()
        Dim result As String = New StreamReader(webResponse.GetResponseStream(), Encoding.UTF8).ReadToEnd()
        webResponse.Close()

        Return result
    End Function
    ''' <summary>
    ''' Opens the address list of the focused group, then reloads the groups so the counts reflect
    ''' edits made in the dialog.
    ''' </summary>
    Private Sub cmdMailList_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdMailList.ButtonClick
        Dim LcGrupAd As String = grdMailGrupList.GetRowCellValue(grdMailGrupList.FocusedRowHandle, "GrupAd")

        Dim FrmNew As New FrmMailList(LcGrupAd)
        FrmNew.ShowDialog()
        PbMailGruplariYukle()
    End Sub
    Public Sub PbGonderilenler(ByVal Konu As String, ByVal BodyText As String, ByVal Dosyalar As String, ByVal DurumKod As String)
        ' KayitID = -1 returns an empty table that still carries the TblMail_Gonderiler schema,
        ' used here only to build the new row.
        Dim dt As DataTable = oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_Gonderiler Where KayitID = -1").Tables(0)
        Dim LcMailID As Double = 0

        Dim dr As DataRow = dt.NewRow
        dr("ApiKey") = GlApiKey
        dr("Konu") = Konu
        dr("Tarih") = ClsAktif.Simdi
        dr("BodyText") = BodyText
        dr("Dosyalar") = Dosyalar
        dr("DurumKod") = DurumKod
        dt.Rows.Add(dr)

        ' The value returned by Fc_Kaydet becomes LcMailID, which links every file row saved below
        ' to this send.
        LcMailID = Convert.ToDouble(oFactory.Fc_Kaydet(dt, DBHelper.RecMode.Insert, "Select * from TblMail_Gonderiler Where KayitID=-1 And ApiKey = '" & Replace(GlApiKey, "'", "''") & "'"))

        ' Gönderilen dosyaları kaydet.
        If dtDosyalar.Rows.Count > 0 Then

            Dim dtGonderilenDosya As DataTable = oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_GonderilenDosya Where KayitID = -1 " & " And ApiKey = '" & Replace(GlApiKey, "'", "''") & "'").Tables(0)
            Dim i As Integer
            ' One log row per file still in dtDosyalar, copying all five columns and the send's
            ' MailKayitID.
            For i = 0 To dtDosyalar.Rows.Count - 1
                dr = dtGonderilenDosya.NewRow
                dr("ApiKey") = GlApiKey
                dr("Dosyalar") = NzStr(dtDosyalar.Rows(i).Item("Dosyalar"), "")
                dr("DosyaAd") = NzStr(dtDosyalar.Rows(i).Item("DosyaAd"), "")
                dr("Boyut") = NzStr(dtDosyalar.Rows(i).Item("Boyut"), "")
                dr("Ftp") = NzStr(dtDosyalar.Rows(i).Item("Ftp"), "")
                dr("LinkYolu") = NzStr(dtDosyalar.Rows(i).Item("LinkYolu"), "")
                dr("MailKayitID") = LcMailID
                dtGonderilenDosya.Rows.Add(dr)
            Next

            oFactory.Fc_Kaydet(dtGonderilenDosya, DBHelper.RecMode.Insert, "Select * from TblMail_GonderilenDosya Where KayitID=-1 And ApiKey = '" & Replace(GlApiKey, "'", "''") & "'")
        End If

    End Sub

    ''' <summary>
    ''' Shows every logged send of the current API key, with the key's apostrophes doubled inside
    ''' the literal.
    ''' </summary>
    Private Sub cmdGonderimListesi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdGonderimListesi.Click
        Dim dt As DataTable = oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_Gonderiler " & "Where ApiKey ='" & Replace(GlApiKey, "'", "''") & "'").Tables(0)

        grdGonderilmisListe.DataSource = dt
    End Sub
End Class
