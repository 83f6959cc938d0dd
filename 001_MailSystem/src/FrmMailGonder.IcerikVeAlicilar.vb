' Builds the mail content and the recipient pool for the sending form, and keeps the per-account
' reject list in step with the mail service's status log. The status handler downloads a CSV log
' into dtGonderilenMailler, rewrites TblMail_RedLine from its Error rows and reloads the
' second-level list, which another handler can shrink one address at a time. Placeholder buttons
' and FTP-uploaded images are written into the HTML editor, while group and member-filter handlers
' append rows to dtGonderiList, whose columns match GetMailDataTable. GLCODE.GlApiKey scopes every
' query, and the form-level dtKullanici supplies FTP settings and the sender name. A stacked-area
' chart of send counts per status is also built from a stored procedure.
Imports System.Net
Imports System.IO
Imports Araclar
Imports DevExpress.XtraCharts
Imports UysFiltreLib


Partial Public Class FrmMailGonder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fetches the status log for the date range KrBasTarih to KrBitTarih, parses it into
    ''' dtGonderilenMailler, then uses the rows whose status is Error to refresh TblMail_RedLine and
    ''' the second-level grid.
    ''' </summary>
    Private Sub cmdRedLine_Click(sender As Object, e As EventArgs) Handles cmdRedLine.Click
        ' A failed download or a short log line stops here with a message, before the delete below.
        On Error GoTo Hata
        Dim webClient As New WebClient
        Dim line As String
        Dim MailAdres As String
        Dim url As String
        Dim str As String
        Dim dr2() As DataRow
        Dim count As Integer
        Dim Durum As String
        Dim AlanAdi As String
        Dim values As New Collections.Specialized.NameValueCollection()
        Dim result As Byte()
        Dim sql As String
        ' Clearing first means the grid-bound table only ever holds the rows from this download.
        dtGonderilenMailler.Clear()


        ' The key goes out twice, as posted form fields and again in the query string of the URL.
        values.Add("username", GLCODE.GlApiKey)
        values.Add("api_key", GLCODE.GlApiKey)

        url = My.Settings.MailApiAdresi & "/mailer/status/log?format=csv&compress=false&username=" & GLCODE.GlApiKey & "&api_key=" & GLCODE.GlApiKey & "&status=0&from=" & Me.KrBasTarih.EditValue & "&to=" & Me.KrBitTarih.EditValue
        result = webClient.UploadValues(url, values)
        str = System.Text.Encoding.UTF8.GetString(result)

        Using reader As New StringReader(str)
            Do
                line = reader.ReadLine()
                If line Is Nothing Then Exit Do


                Dim tokens As String() = line.Split(New Char() {","c})
                ' The header line is recognised by its first field reading "to" once the quotes
                ' are removed, and is skipped.
                If Replace(tokens(0), """", "") <> "to" Then
                    Dim row As DataRow = dtGonderilenMailler.NewRow()

                    row("Deger1") = Replace(tokens(0), """", "") ' Mail
                    row("Deger2") = Replace(tokens(1), """", "") 'Durum
                    row("Deger3") = Replace(tokens(2), """", "")
                    row("Deger4") = Replace(tokens(3), """", "")
                    row("Deger5") = Replace(tokens(4), """", "")
                    row("Deger6") = Replace(tokens(5), """", "")
                    row("Deger7") = Replace(tokens(6), """", "")
                    row("Deger8") = Replace(tokens(7), """", "")
                    row("Deger9") = Replace(tokens(8), """", "")
                    dtGonderilenMailler.Rows.Add(row)
                End If
            Loop
        End Using

        ' Only rows whose second field is exactly Error are considered for the reject list.
        dr2 = dtGonderilenMailler.Select("Deger2='Error'")

        ' TblMail_RedLine is rebuilt for this ApiKey from the log. The delete below keeps only
        ' rows marked KaraListe, DNSProblem or AccountProblem, so those survive every refresh.
        ' Every other category is removed and then re-added only if it is still in the log for the
        ' chosen dates. An address already listed with the same category is not added again.
        Me.ProgressBarHatali.Properties.Maximum = dr2.Count
        Me.ProgressBarHatali.Properties.Minimum = 0
        ' Hataları sil
        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_RedLine Where " & _
        " BouncedDurum<> " & "'KaraListe'" & _
         " And BouncedDurum<> " & "'DNSProblem' " & _
         "  And BouncedDurum<> " & "'AccountProblem' " & _
         " And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "' ")
        ' With no Error rows the loop body never runs, but the delete above has already removed
        ' the non-protected categories.
        For count = 0 To dr2.Count - 1
            MailAdres = dr2(count)("Deger1").ToString()
            ' The category written to TblMail_RedLine is the sixth CSV field, not the Error status
            ' used for the selection.
            Durum = dr2(count)("Deger6").ToString()
            ' Rows with one of these six categories are left out here, so this loop never writes
            ' them to TblMail_RedLine.
            If Durum = "ConnectionTerminated" Or Durum = "Ignore" Or Durum = "Timeout" Or Durum = "Unknown" Or Durum = "GreyListed" Or Durum = "NotDelivered" Then
            Else
                Dim arrList() As String = MailAdres.Split("@"c)
                AlanAdi = If(arrList.Length > 1, arrList(1), String.Empty)
                sql = "Insert Into TblMail_RedLine(ApiKey,BouncedMail,BouncedDurum,BouncedDomain) Values('" & Replace(GLCODE.GlApiKey, "'", "''") & "','" & Replace(MailAdres, "'", "''") & "','" & Replace(Durum, "'", "''") & "','" & Replace(AlanAdi, "'", "''") & "')"
                Dim _Parameters(2) As DBHelper.Parameters
                _Parameters(0).ParamName = "@ApiKey" : _Parameters(0).ParamValue = GLCODE.GlApiKey
                _Parameters(1).ParamName = "@BouncedMail" : _Parameters(1).ParamValue = MailAdres
                _Parameters(2).ParamName = "@BouncedDurum" : _Parameters(2).ParamValue = Durum
                ' The lookup binds its values as parameters, while the insert in sql carries the
                ' same values as text with single quotes doubled.
                If DBConn.oFactory.DataAdapter(CommandType.Text, "Select MailDurumID From TblMail_RedLine Where ApiKey = @ApiKey And BouncedMail = @BouncedMail And BouncedDurum = @BouncedDurum", _Parameters).Tables(0).Rows.Count = 0 Then
                    DBConn.oFactory.ExecuteNonQuery(CommandType.Text, sql)
                End If
            End If

            ' Pumping messages lets the progress bar repaint between rows during a long refresh.
            Application.DoEvents()
            ProgressBarHatali.EditValue = count
        Next


        Pb2SeviyeHataliYukle() ' 2. Seviye Red Edilen Eposta Listesine Ekliyor
        Exit Sub

' Any runtime error in the handler lands here, and the steps after the failing line are not run.
Hata:
        MsgBox("Gönderim durum kayıtları alınamadı : " & Err.Description, MsgBoxStyle.Critical, "Uyarı")
    End Sub

    ''' <summary>
    ''' After a Yes, removes the focused entry from TblMail_RedLine by its MailDurumID, limited to
    ''' the current ApiKey, so the address can be processed again, then reloads the list.
    ''' </summary>
    Private Sub cmd2SeviyeSil_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmd2SeviyeSil.ButtonClick

        Dim MailDurumID As String = grdDetayliHataliMailListDetay.GetRowCellValue(grdDetayliHataliMailListDetay.FocusedRowHandle, "MailDurumID")

        If MsgBox(grdDetayliHataliMailListDetay.GetRowCellValue(grdDetayliHataliMailListDetay.FocusedRowHandle, "BouncedMail") & " mail adresini tekrar işleme almak istediğinize emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub
        ' CLng turns the grid value into a number before it is placed in the SQL text.
        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_RedLine Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "' And MailDurumID = " & CLng(MailDurumID).ToString())

        Pb2SeviyeHataliYukle() ' 2. Seviye Red Edilen Eposta Listesine Ekliyor

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Dim frm As New FrmUysEntegrasyon
        frm.ShowDialog()
    End Sub


    ''' <summary>
    ''' Each placeholder button inserts its token with a space on both sides at the caret and gives
    ''' focus back to the editor; the token names match the pool columns defined in
    ''' GetMailDataTable.
    ''' </summary>
    Private Sub cmdAdEkle_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdEkle.Click
        txtMailHTML.Content.InsertText(" {AdSoyad} ")
        txtMailHTML.Focus()
    End Sub


    Private Sub cmdFirmaAdEkle_Click(sender As System.Object, e As System.EventArgs) Handles cmdFirmaAdEkle.Click
        txtMailHTML.Content.InsertText(" {FirmaAd} ")
        txtMailHTML.Focus()
    End Sub


    Private Sub cmdOzelAlan1_Click(sender As System.Object, e As System.EventArgs) Handles cmdOzelAlan1.Click
        txtMailHTML.Content.InsertText(" {OzelAlan1} ")
        txtMailHTML.Focus()
    End Sub

    Private Sub cmdOzelAlan2_Click(sender As System.Object, e As System.EventArgs) Handles cmdOzelAlan2.Click
        txtMailHTML.Content.InsertText(" {OzelAlan2} ")
        txtMailHTML.Focus()
    End Sub


    Private Sub cmdOzelAlan3_Click(sender As System.Object, e As System.EventArgs) Handles cmdOzelAlan3.Click
        txtMailHTML.Content.InsertText(" {OzelAlan3} ")
        txtMailHTML.Focus()
    End Sub

    Private Sub cmdOzelAlan4_Click(sender As System.Object, e As System.EventArgs) Handles cmdOzelAlan4.Click
        txtMailHTML.Content.InsertText(" {OzelAlan4} ")
        txtMailHTML.Focus()
    End Sub

    Private Sub cmdOzelAlan5_Click(sender As System.Object, e As System.EventArgs) Handles cmdOzelAlan5.Click
        txtMailHTML.Content.InsertText(" {OzelAlan5} ")
        txtMailHTML.Focus()
    End Sub


    ''' <summary>
    ''' Streams a local file to an FTP URL in 2048-byte chunks, moving ProgressBarControl1 along by
    ''' the bytes sent; it returns True on success, or shows the error, aborts the request and
    ''' returns False.
    ''' </summary>
    Private Function UploadFile(_FileName As String, _UploadPath As String, _FTPUser As String, _FTPPass As String) As Boolean

        Dim _FileInfo As New System.IO.FileInfo(_FileName)

        Dim _FtpWebRequest As System.Net.FtpWebRequest = DirectCast(System.Net.FtpWebRequest.Create(New Uri(_UploadPath)), System.Net.FtpWebRequest)

        _FtpWebRequest.Credentials = New System.Net.NetworkCredential(_FTPUser, _FTPPass)

        ' The connection is closed once this single upload ends, instead of being kept for reuse.
        _FtpWebRequest.KeepAlive = False

        ' The timeout is in milliseconds, so 20000 waits up to 20 seconds.
        _FtpWebRequest.Timeout = 20000

        _FtpWebRequest.Method = System.Net.WebRequestMethods.Ftp.UploadFile

        ' Binary mode sends the image bytes unchanged, with no line-ending conversion.
        _FtpWebRequest.UseBinary = True

        _FtpWebRequest.ContentLength = _FileInfo.Length

        Dim buffLength As Integer = 2048

        Dim buff As Byte() = New Byte(buffLength - 1) {}

        Dim fs As FileStream = _FileInfo.OpenRead()

        ' ### Start ###
        Me.ProgressBarControl1.Properties.Maximum = _FileInfo.Length
        ' The maximum set just above is the file size in bytes, so the bar is full when the last
        ' chunk has been written.
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.EditValue = 0
        Me.ProgressBarControl1.Visible = True
        ' ### Start ###


        Try

            Dim _Stream As Stream = _FtpWebRequest.GetRequestStream()

            ' Read returns the number of bytes it got, and 0 at end of file; a 5000-byte file
            ' reads 2048, 2048, 904 and then 0, which ends the loop.
            Dim contentLen As Integer = fs.Read(buff, 0, buffLength)

            Do While contentLen <> 0

                ' Only contentLen bytes are written, so the leftover bytes of the buffer from the
                ' previous read are not sent with the last short chunk.
                _Stream.Write(buff, 0, contentLen)

                ' ### Progress Bar ###
                ProgressBarControl1.EditValue += contentLen
                Application.DoEvents()
                ' ### Progress Bar ###

                contentLen = fs.Read(buff, 0, buffLength)
            Loop

            ' Closing the request stream finishes sending the upload.
            _Stream.Close()

            _Stream.Dispose()

            fs.Close()

            fs.Dispose()

            ' ## Start ###
            Me.ProgressBarControl1.EditValue = 0
            ' ## Start ###
            UploadFile = True
            Me.ProgressBarControl1.Visible = False

        Catch _Exception As Exception

            MessageBox.Show(_Exception.Message, "Ftp'ye Dosya Gönderilirken Hata Oluştu... ", MessageBoxButtons.OK, MessageBoxIcon.Error)

            fs.Close()
            ' Abort cancels the pending request so its connection is not left open after the
            ' failure.
            _FtpWebRequest.Abort()
            Return False

        End Try

    End Function


    ''' <summary>
    ''' Loads per-date send counts for the current ApiKey from sp_ApiGrafik and shows them as a
    ''' stacked-area chart in chartDurum, replacing any chart already there.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click

        Dim chart As New ChartControl
        Dim dt As DataTable
        Dim _Parameters(0) As DBHelper.Parameters


        _Parameters(0).ParamName = "@ApiKey" : _Parameters(0).ParamValue = GLCODE.GlApiKey
        dt = DBConn.oFactory.DataAdapter(CommandType.StoredProcedure, "sp_ApiGrafik", _Parameters).Tables(0)


        chart.DataSource = dt  'this Is the DataTable we created. 
        ' Rows are grouped into one series per distinct Durum value, and each generated series
        ' takes its settings from SeriesTemplate: Tarih on the axis, TGonderilen as the value.
        chart.SeriesDataMember = "Durum"
        chart.SeriesTemplate.ArgumentDataMember = "Tarih"
        chart.SeriesTemplate.ValueDataMembers.AddRange("TGonderilen")
        chart.PaletteName = "Pastel Kit"
        chart.SeriesTemplate.View = New StackedAreaSeriesView()
        ' Legend check boxes let the user hide or show each status series.
        chart.Legend.UseCheckBoxes = True
        ' Series names become the prefix plus the Durum value, so a value X appears as "Durum: X".
        chart.SeriesNameTemplate.BeginText = "Durum: "

        chart.RuntimeSeriesSelectionMode = SeriesSelectionMode.Series

        chart.Dock = DockStyle.Fill
        ' Clearing first keeps only the newest chart inside chartDurum; the older ones are disposed.
        Dim eskiler = chartDurum.Controls.Cast(Of Control)().ToArray()
        chartDurum.Controls.Clear()
        For Each eski In eskiler
            eski.Dispose()
        Next
        chartDurum.Controls.Add(chart)

    End Sub

    ''' <summary>
    ''' Downloads the response body of the URL as one string; no error is caught here, so a failed
    ''' request reaches the caller.
    ''' </summary>
    Function ScreenHTMLScrape(ByVal url As String) As String

        Dim webRequest As WebRequest = WebRequest.Create(url)

        Dim responseReader As New StreamReader(webRequest.GetResponse().GetResponseStream())
        ScreenHTMLScrape = responseReader.ReadToEnd()

        responseReader.Close()

    End Function 'ScreenHTMLScrape


    Private Sub cmdmailResimekle_Click(sender As System.Object, e As System.EventArgs) Handles cmdmailResimekle.Click
        ' With Resume Next, a failing statement is skipped and the handler continues with the next
        ' one.
        On Error Resume Next
        Dim fd As OpenFileDialog = New OpenFileDialog()
        Dim strFileName As String = String.Empty

        fd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.gif;*.tif;..."
        fd.FilterIndex = 1
        ' With multiselect off, FileNames holds one path at most, so the loop runs once or not at
        ' all.
        fd.Multiselect = False

        If fd.ShowDialog() = DialogResult.OK Then
            For Each strFileName In fd.FileNames

                Dim _FileInfo As New FileInfo(strFileName)

                Dim dFileSize As Double
                Dim FTPFilename As String
                Dim FTPAddress As String
                Dim _Status As Boolean
                Dim img As String
                dFileSize = _FileInfo.Length / 1024
                ' The file name is the text after the last path separator, cut to 100 characters and
                ' passed through FcMailDuzelt. For example, "img" + the platform's path separator + "logo.png"
                ' gives "logo.png".
                ' The same name is used for both the FTP path and the web URL, so they must stay
                ' equal.
                FTPFilename = FcMailDuzelt(Mid(strFileName.Substring(strFileName.LastIndexOf(IO.Path.DirectorySeparatorChar)), 2, 100))
                ' The FTP target is host, folder and file name from the first row of dtKullanici.
                FTPAddress = "ftp://" & dtKullanici.Rows(0)("FtpHost") & "/" & dtKullanici.Rows(0)("FtpFolder") & "/" & FTPFilename
                _Status = UploadFile(strFileName, FTPAddress, dtKullanici.Rows(0)("FtpKullaniciAd"), dtKullanici.Rows(0)("FtpSifre"))
                ' An image whose FTP upload fails is not put into the mail.
                If Not _Status Then Continue For
                ' The image tag points at the public web address in FtpWebSayfasi plus the same
                ' file name, wrapped in a table cell.
                img = "<td><img src=" & """" & dtKullanici.Rows(0)("FtpWebSayfasi") & "/" & FTPFilename & """" & "></td>"
                txtMailHTML.Content.InsertHtml(img, True)
                Application.DoEvents()

            Next strFileName

        End If
    End Sub

    ''' <summary>
    ''' Reads the user's connection data, opens the member filter and appends every chosen member
    ''' with an e-mail address to dtGonderiList.
    ''' </summary>
    Private Sub cmdUyeListesi_Click(sender As System.Object, e As System.EventArgs) Handles cmdUyeListesi.Click

        ' This local dtKullanici hides the form-level table of the same name inside this handler.
        Dim dtKullanici As DataTable = DBConn.oFactory.DataAdapter(System.Data.CommandType.Text, "Select * from TblMail_Kullanici Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'").Tables(0)
        If dtKullanici.Rows.Count = 0 Then
            MsgBox("Tanımlı kullanıcı bilginiz bulunmamaktadır.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If
        If IsDBNull(dtKullanici.Rows(0)("UYSVeritabaniBaglanti")) Then
            MsgBox("UYS Veritabanı bağlantı işleminiz yapılmamıştır." & vbCrLf & "UYS bağlantılı olarak çalışmak istiyorsanız lütfen Contoso Bilişim : 555 010 00 00 telefonundan ulaşarak isteğinizi belirtiniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        ' The stored connection is decoded and placed in Variables.ConnectionString before the
        ' filter form is opened.
        Dim UysBaglanti As String = PassX.XValvitorCoz(dtKullanici.Rows(0)("UYSVeritabaniBaglanti"), "YOUR_DECRYPTION_KEY")
        Variables.ConnectionString = UysBaglanti

        If IsDBNull(dtKullanici.Rows(0)("SubeID")) Then
            ' A missing SubeID is stored as -1.
            Variables.DernekId = -1
        Else
            Variables.DernekId = dtKullanici.Rows(0)("SubeID")
        End If


        Dim FrmFiltre As New FrmFltUyeFiltre
        FrmFiltre.Width = Me.Width
        FrmFiltre.Height = Me.Height
        FrmFiltre.ShowDialog()
        If FrmFiltre.Soru = Windows.Forms.DialogResult.OK Then
            Dim sayac As Integer = 0
            For Each s As M_UyeKart In FrmFiltre.ListSecimUyeler
                System.Windows.Forms.Application.DoEvents()
                ' Members with no e-mail, or an empty one, are skipped and take no KayitID, so
                ' numbering stays consecutive.
                If Not IsNothing(s.EMailAdres) Then
                    If s.EMailAdres.Length > 0 Then
                        Dim dr As DataRow = dtGonderiList.NewRow()
                        ' sayac restarts at 0 on every click while rows are appended, so KayitID
                        ' counts within one fill, not across the whole pool.
                        dr("KayitID") = sayac + 1
                        sayac += 1
                        dr("GrupAd") = s.UyeGrupAd
                        dr("EMailAdres") = s.EMailAdres
                        dr("AdSoyad") = s.Isim
                        dr("FirmaAd") = s.FirmaAd
                        ' The member's status, sector, branch and work-address city fill OzelAlan1
                        ' to OzelAlan4, in that order.
                        dr("OzelAlan1") = s.UyeDurumAd
                        dr("OzelAlan2") = s.Sektoru
                        dr("OzelAlan3") = s.SubeAd
                        dr("OzelAlan4") = s.IsAdresiIl
                        dtGonderiList.Rows.Add(dr)
                    End If
                End If

            Next

            grdGonderiMail.DataSource = dtGonderiList
        End If


    End Sub

    ''' <summary>
    ''' Adds every list row of the groups ticked in DtMailGrup to the send pool, for the current
    ''' ApiKey.
    ''' </summary>
    Private Sub cmdSeciliGruplarEkle_Click(sender As System.Object, e As System.EventArgs) Handles cmdSeciliGruplarEkle.Click

        Dim MailListesi As DataTable
        Dim Sayac As Integer = 0
        Dim SqlWhere As String = String.Empty
        For i = 0 To DtMailGrup.Rows.Count - 1
            If DtMailGrup.Rows(i)("Secim") = 1 Then
                ' Each ticked group adds a condition ending in " or", which is trimmed off after
                ' the loop.
                SqlWhere += " GrupAd = '" & Replace(DtMailGrup.Rows(i)("GrupAd").ToString(), "'", "''") & "' or"
            End If
        Next

        If SqlWhere = String.Empty Then
            MsgBox("Lütfen mail göndermek istediğiniz grupları seçiniz. Aynı mail farklı gruplarda yeralsa bile TEK mail gönderilir.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        ' Dropping the last two characters removes the trailing "or", so " GrupAd = 'A' or GrupAd
        ' = 'B' or" becomes "( GrupAd = 'A' or GrupAd = 'B' )".
        SqlWhere = "(" & Mid(SqlWhere, 1, SqlWhere.Length - 2) & ")"

        MailListesi = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_MailList Where ApiKey ='" & Replace(GLCODE.GlApiKey, "'", "''") & "' And  " & SqlWhere).Tables(0)
        If MailListesi.Rows.Count > 0 Then

            ' Sayac starts at 0 on each click, so KayitID runs from 1 within this fill, just as in
            ' the member-list handler.
            For i = 0 To MailListesi.Rows.Count - 1

                Dim dr As DataRow = dtGonderiList.NewRow()
                Sayac = Sayac + 1
                dr("KayitID") = Sayac
                dr("GrupAd") = MailListesi.Rows(i)("GrupAd")
                dr("EMailAdres") = MailListesi.Rows(i)("EMailAdres")
                dr("AdSoyad") = MailListesi.Rows(i)("AdSoyad")
                dr("FirmaAd") = MailListesi.Rows(i)("FirmaAd")
                dr("OzelAlan1") = MailListesi.Rows(i)("OzelAlan1")
                dr("OzelAlan2") = MailListesi.Rows(i)("OzelAlan2")
                dr("OzelAlan3") = MailListesi.Rows(i)("OzelAlan3")
                dr("OzelAlan4") = MailListesi.Rows(i)("OzelAlan4")
                dtGonderiList.Rows.Add(dr)

            Next
        End If
        grdGonderiMail.DataSource = dtGonderiList
    End Sub

    ''' <summary>
    ''' Defines the pool table: KayitID as Int32 and the address, name, company and five custom
    ''' fields as strings, which the fill handlers write by name.
    ''' </summary>
    Private Function GetMailDataTable() As DataTable

        Dim dt As New DataTable
        dt.Columns.Add("KayitID", GetType(System.Int32))
        dt.Columns.Add("GrupAd", GetType(System.String))
        dt.Columns.Add("EMailAdres", GetType(System.String))
        dt.Columns.Add("AdSoyad", GetType(System.String))
        dt.Columns.Add("FirmaAd", GetType(System.String))
        dt.Columns.Add("OzelAlan1", GetType(System.String))
        dt.Columns.Add("OzelAlan2", GetType(System.String))
        dt.Columns.Add("OzelAlan3", GetType(System.String))
        dt.Columns.Add("OzelAlan4", GetType(System.String))
        dt.Columns.Add("OzelAlan5", GetType(System.String))

        Return dt

    End Function


    ''' <summary>
    ''' After a Yes, clears all pool rows but keeps its columns, then binds the grid to the empty
    ''' table again.
    ''' </summary>
    Private Sub cmdHavuzTemizle_Click(sender As System.Object, e As System.EventArgs) Handles cmdHavuzTemizle.Click
        If MsgBox("Mail Gönderim Havuzunu Temizlemek İstediğinize Emin misiniz?", vbQuestion + vbYesNo, "Uyarı") = MsgBoxResult.Yes Then
            dtGonderiList.Clear()
            grdGonderiMail.DataSource = dtGonderiList
        End If


    End Sub

    ''' <summary>
    ''' Opens the group editor modally, then reloads the groups so that changes made there show at
    ''' once.
    ''' </summary>
    Private Sub cmdMailGrubuEkle_Click(sender As System.Object, e As System.EventArgs) Handles cmdMailGrubuEkle.Click

        Dim Frm As New FormMailEkle
        Frm.ShowDialog()
        PbMailGruplariYukle()

    End Sub

    Private Sub cmdImzalar_Click(sender As System.Object, e As System.EventArgs) Handles cmdImzalar.Click
        Dim Frm As New FormTasarimListesi
        ' Show is not modal, so this handler returns while the design list stays open.
        Frm.Show()

    End Sub

    Private Sub cmdUysHataliMailDuzelt_Click(sender As System.Object, e As System.EventArgs) Handles cmdUysHataliMailDuzelt.Click
        FormUYSHataliMailKontrol.ShowDialog()
    End Sub

    Private Sub cmdBilgi_Click(sender As System.Object, e As System.EventArgs) Handles cmdBilgi.Click
        FormMailHelpMe.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves the sender name for the current ApiKey, reloads the user data and copies the saved
    ''' name into GONDERENADI.
    ''' </summary>
    Private Sub btnGonderimOnayla_Click(sender As System.Object, e As System.EventArgs) Handles btnOnay.Click
        If MsgBox("Gönderim Ad bilginizin güncellenmesini onaylıyor musunuz ?", vbQuestion + vbYesNo, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub

        Dim sql As String = String.Empty
        sql = "Update TblMail_Kullanici "
        ' Single quotes in the name are doubled so they stay inside the SQL string.
        sql += "Set ApiGonderimAd ='" & Replace(NzStr(txtApiGonderimAd.Text, ""), "'", "''") & "'"
        sql += "Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'"
        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, sql)
        DBConn.PbKullaniciYukle()
        ' GONDERENADI is read back from the reloaded dtKullanici rather than from the text box.
        GONDERENADI = dtKullanici.Rows(0).Item("ApiGonderimAd")
        MsgBox("Bilgileriniz Güncellenmiştir..", MsgBoxStyle.Information, "Uyarı")
    End Sub
End Class
