' Reports on sent mail packages, sends a message to the selected recipients, and stores the
' current design as a signature or template, by combining calls to a mail HTTP API with queries on
' local tables. Each API call posts GlApiKey as both username and api_key, and each database query
' is limited to that ApiKey. cmdSendMail_Click first runs cmdHataliMailList_Click, which fills
' DtHatali from the API's bounced, complaint and unsubscribed lists and dtDetayliHatali from
' TblMail_RedLine; it then drops every selected address found in either table. The status check
' passes a package's stored code to DurumEmail, copies the returned XML counters into that
' package's row, saves the row and reloads the sent list.
Imports System.Net
Imports System.Collections.Specialized
Imports System.IO
Imports System.Text
Imports System.Xml
Imports Araclar

Partial Public Class FrmMailGonder
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Gönderim Durum Kontrol"

    ''' <summary>
    ''' Loads the stored row for the focused package, asks the API for that package's status, writes
    ''' the counters into the row and saves it.
    ''' </summary>
    Private Sub cmdGonderiKontrol_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdGonderiKontrol.ButtonClick

        Dim KayitID As Double = grdGonderilmisListeList.GetRowCellValue(grdGonderilmisListeList.FocusedRowHandle, "KayitID")

        ' Only Rows(0) is used below, so the handler relies on this query returning the row for
        ' the focused KayitID.
        Dim dt As DataTable = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_Gonderiler Where KayitID = " & KayitID & " And ApiKey ='" + GLCODE.GlApiKey + "'").Tables(0)

        Dim DurumBilgisi As String
        ' DurumKod of the loaded row is the package code placed in the status URL.
        Dim xmlOkuyucu As XmlTextReader = New XmlTextReader(New StringReader(DurumEmail(dt.Rows(0).Item("DurumKod"))))
        xmlOkuyucu.WhitespaceHandling = WhitespaceHandling.None
        ' With no resolver, the reader does not fetch external DTDs or entities named in the
        ' response.
        xmlOkuyucu.XmlResolver = Nothing

        DurumBilgisi = String.Empty
        Try

            ' DurumBilgisi holds the name of the last start or end tag read, so each text node is
            ' matched to its enclosing element; for example, <delivered>12</delivered> sets Teslim
            ' to "12".
            While (xmlOkuyucu.Read())
                Select Case xmlOkuyucu.NodeType
                    Case XmlNodeType.Element
                        DurumBilgisi = xmlOkuyucu.Name
                    Case XmlNodeType.Text
                        If DurumBilgisi = "status" Then dt.Rows(0).Item("Durum") = xmlOkuyucu.Value
                        If DurumBilgisi = "recipients" Then dt.Rows(0).Item("Gonderilen") = xmlOkuyucu.Value
                        If DurumBilgisi = "delivered" Then dt.Rows(0).Item("Teslim") = xmlOkuyucu.Value
                        If DurumBilgisi = "failed" Then dt.Rows(0).Item("Hatali") = xmlOkuyucu.Value
                        If DurumBilgisi = "opened" Then dt.Rows(0).Item("Acilan") = xmlOkuyucu.Value
                        If DurumBilgisi = "pending" Then dt.Rows(0).Item("Beklemede") = xmlOkuyucu.Value
                        ' Both statements after Then belong to the single-line If, so Acilan
                        ' becomes opens plus clicks; opened 10 and clicked 3 give Acilan 13. This
                        ' sum is only correct when "opened" is read before "clicked", because a
                        ' later "opened" value would overwrite it.
                        If DurumBilgisi = "clicked" Then dt.Rows(0).Item("LinkTiklanan") = xmlOkuyucu.Value : dt.Rows(0).Item("Acilan") += dt.Rows(0).Item("LinkTiklanan")
                    Case XmlNodeType.EndElement
                        DurumBilgisi = xmlOkuyucu.Name
                End Select
            End While

            ' The reader is closed before the save, and also in the Catch, so it is released on
            ' both paths.
            xmlOkuyucu.Close()

            ' The edited dt row is saved in update mode, and the sent list handler is then reused
            ' so the grid shows the new counters.
            DBConn.oFactory.Fc_Kaydet(dt, DBHelper.RecMode.Guncelle, "Select * from TblMail_Gonderiler Where KayitID=-1 And ApiKey = '" & GLCODE.GlApiKey & "'")
            cmdGonderimListesi_Click(sender, e)


        Catch ex As Exception
            ' A failure in the parse, the save or the reload all produce this same message.
            MsgBox("Seçili paketin durum kaydını alamazsınız.En son 45 günün durum kaydını alabilirsiniz.", MsgBoxStyle.Critical, "Uyarı")
            xmlOkuyucu.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Because of On Error Resume Next, a failed request or decode leaves the return value empty
    ''' instead of throwing, and the caller's parse then reports the failure.
    ''' </summary>
    Shared Function DurumEmail(ByVal status As String) As String
        ' Control passes to the next statement after any error, so DurumEmail keeps the
        ' String.Empty set below unless the last assignment succeeds.
        On Error Resume Next
        DurumEmail = String.Empty
        Dim wc As New WebClient()

        Dim vals As New NameValueCollection()

        vals.Add("username", GlApiKey)
        vals.Add("api_key", GlApiKey)

        ' The package code goes in the URL path, showstats=true is appended as a query string, and
        ' the credentials are sent as a form-encoded POST body.
        Dim response() As Byte = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/status/" & status & "?showstats=true", vals)

        DurumEmail = Encoding.UTF8.GetString(response)
    End Function
#End Region

#Region "Bölge Gönder"

    ''' <summary>
    ''' Validates the subject and body, refreshes the exclusion lists, collects the distinct
    ''' selected addresses that are not excluded, asks for confirmation and sends them all in one
    ''' SendEmail call.
    ''' </summary>
    Private Sub cmdSendMail_Click(sender As System.Object, e As System.EventArgs) Handles cmdSendMail.Click

        ' A subject shorter than five characters is rejected.
        If IsNothing(txtMailKonu) Or txtMailKonu.Text.Length < 5 Then
            MsgBox("Lütfen mail konusunu giriniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        ' Only a Nothing body is rejected here, so an empty HTML string still passes this check.
        If IsNothing(txtMailHTML.BodyHtml) Then
            MsgBox("Lütfen mail içeriği girişi yapınız.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        Dim Alicilar As String = String.Empty
        Dim sayac As Integer = 0


        ' The exclusion tables are refreshed before the filter below, which otherwise would check
        ' addresses against stale lists.
        cmdHataliMailList_Click(sender, e)


        ' dtGonderiList holds the addresses chosen for sending. With no rows, nothing is filtered
        ' or sent.
        If dtGonderiList.Rows.Count = 0 Then
            MsgBox("Lütfen mail seçimi yapınız.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If


        ' EMailAdres supplies the address. Distinct makes an address that appears in several selected
        ' groups count and send once.
        Dim query = (From row As DataRow In dtGonderiList.AsEnumerable Select row("EMailAdres")).Distinct

        Dim sStr As String

        For Each x In query.ToList

            sStr = x.ToString

            Dim da() As DataRow

            ' Single quotes are doubled so that an address containing an apostrophe still forms a
            ' valid DataTable.Select expression.
            da = DtHatali.Select("HataliMailler='" & Replace(sStr, "'", "''") & "'")
            If da.Length > 0 Then Continue For

            ' A second exclusion check against the locally stored list that Pb2SeviyeHataliYukle
            ' loaded.
            da = dtDetayliHatali.Select("BouncedMail='" & Replace(sStr, "'", "''") & "'")
            If da.Length > 0 Then Continue For

            ' Recipients are built as a semicolon-separated list with a trailing separator; a@x
            ' and b@y give "a@x;b@y;" and sayac 2.
            Alicilar = Alicilar & x & ";"
            sayac += 1
        Next

        ' The 30,000 limit counts only the addresses that remain after exclusion, not the rows
        ' that were selected.
        If sayac > 30000 Then
            MsgBox("Bir anda en fazla 30.000 Adet mail gönderilebilinir. Lütfen seçili grup sayınızı azaltınız.", MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        End If
        ' When every address is excluded, Alicilar stays empty and the handler exits without
        ' showing a message.
        If Alicilar.Length < 5 Then Exit Sub

        If MsgBox(sayac.ToString + ". Adet Mail Göndermek İstediğinize Emin misiniz?", vbQuestion + vbYesNo, "Uyarı") = vbNo Then Exit Sub


        SendEmail(Alicilar, txtMailKonu.Text, Nothing, txtMailHTML.BodyHtml)

        ' The success message appears whenever SendEmail returns without throwing; delivery
        ' results come later from the status check.
        MsgBox("Mail Başarı İle Gönderilmiştir. Durum Raporundan Kontrol Edebilirsiniz.", MsgBoxStyle.Information, "Uyarı")

    End Sub

#End Region

#Region "Bölge SMTP Durum"

    ''' <summary>
    ''' Rebuilds DtHatali from three API lists, tagging each address with a reason, and then reloads
    ''' the local list through Pb2SeviyeHataliYukle.
    ''' </summary>
    Private Sub cmdHataliMailList_Click(sender As Object, e As EventArgs) Handles cmdHataliMailList.Click

        ' Clearing first stops repeated clicks, or repeated sends, from stacking duplicate rows.
        DtHatali.Clear()
        Dim wc As New WebClient()

        Dim vals As New NameValueCollection()
        vals.Add("username", GlApiKey)
        vals.Add("api_key", GlApiKey)

        'Get the response of 'bounced' list:
        Dim response() As Byte = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/bounced?api_key=" + GlApiKey, vals)

        'Translates response into a string
        Dim responseString As String = Encoding.UTF8.GetString(response)
        Dim xml1 As XmlTextReader = New XmlTextReader(New StringReader(responseString))
        Dim dr As DataRow
        xml1.WhitespaceHandling = WhitespaceHandling.None
        xml1.XmlResolver = Nothing

        Dim ElementName As String

        ElementName = String.Empty

        ' Only text inside a "recipient" element becomes a row; any other element text is ignored.
        While (xml1.Read())

            Select Case xml1.NodeType
                Case XmlNodeType.Element
                    ElementName = xml1.Name
                Case XmlNodeType.Text
                    If ElementName = "recipient" Then
                        dr = DtHatali.NewRow
                        dr.Item("HataliMailler") = xml1.Value
                        dr.Item("HataSebebi") = "Karşılığı olmayan mail"
                        DtHatali.Rows.Add(dr)
                    End If
                Case XmlNodeType.EndElement
                    ElementName = xml1.Name
            End Select

        End While

        xml1.Close()


        ' The same client and form values are reused for the complaint list.
        Dim response2() As Byte = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/complaint?api_key=" + GlApiKey, vals)

        'Translates response into a string
        responseString = Encoding.UTF8.GetString(response2)
        Dim xml2 As XmlTextReader = New XmlTextReader(New StringReader(responseString))
        xml2.WhitespaceHandling = WhitespaceHandling.None
        xml2.XmlResolver = Nothing

        ElementName = String.Empty

        While (xml2.Read())

            Select Case xml2.NodeType
                Case XmlNodeType.Element
                    ElementName = xml2.Name
                Case XmlNodeType.Text
                    If ElementName = "recipient" Then
                        dr = DtHatali.NewRow
                        dr.Item("HataliMailler") = xml2.Value
                        dr.Item("HataSebebi") = "Spam İşaretli Mail"
                        DtHatali.Rows.Add(dr)
                    End If
                Case XmlNodeType.EndElement
                    ElementName = xml2.Name
            End Select

        End While

        xml2.Close()

        ' The grid is bound after the first two lists and bound again below once the unsubscribed
        ' rows are added.
        grdHataliMailList.DataSource = DtHatali

        Dim response3() As Byte = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/unsubscribed?api_key=" + GlApiKey, vals)

        'Translates response into a string
        responseString = Encoding.UTF8.GetString(response3)
        Dim xml3 As XmlTextReader = New XmlTextReader(New StringReader(responseString))
        xml3.WhitespaceHandling = WhitespaceHandling.None
        xml3.XmlResolver = Nothing

        ElementName = String.Empty

        While (xml3.Read())

            Select Case xml3.NodeType
                Case XmlNodeType.Element
                    ElementName = xml3.Name
                Case XmlNodeType.Text
                    If ElementName = "recipient" Then
                        dr = DtHatali.NewRow
                        dr.Item("HataliMailler") = xml3.Value
                        dr.Item("HataSebebi") = "Abonelik İptal"
                        DtHatali.Rows.Add(dr)
                    End If
                Case XmlNodeType.EndElement
                    ElementName = xml3.Name
            End Select

        End While

        xml3.Close()

        grdHataliMailList.DataSource = DtHatali

        ' cmdSendMail_Click depends on this call too, since it is the call that fills
        ' dtDetayliHatali.
        Pb2SeviyeHataliYukle()

    End Sub
    ''' <summary>
    ''' Replaces dtDetayliHatali with a fresh table on each call, rather than clearing it, and
    ''' rebinds its grid.
    ''' </summary>
    Private Sub Pb2SeviyeHataliYukle()
        dtDetayliHatali = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_RedLine Where ApiKey = '" + GLCODE.GlApiKey + "'").Tables(0)
        grdDetayliHataliMailList.DataSource = dtDetayliHatali
    End Sub
    ''' <summary>
    ''' Downloads the delivery log for the chosen date range as CSV and loads every data line into
    ''' nine generic columns.
    ''' </summary>
    Private Sub cmdGonderimDurum_Click(sender As Object, e As EventArgs) Handles cmdGonderimDurum.Click
        On Error GoTo Hata

        Dim wc As New WebClient()


        Dim vals As New NameValueCollection()
        ' Cleared before the request, so a failure leaves the table empty instead of holding the
        ' previous results.
        dtGonderilenMailler.Clear()

        vals.Add("username", GlApiKey)
        vals.Add("api_key", GlApiKey)


        ' The dates are joined into the URL through default string conversion of EditValue, so
        ' their text form follows the current culture.
        Dim url As String = My.Settings.MailApiAdresi & "/mailer/status/log?format=csv&compress=false&username=" & GlApiKey & "&api_key=" & GlApiKey & "&status=0&from=" & KrBasTarih.EditValue & "&to=" & KrBitTarih.EditValue

        Dim response() As Byte = wc.UploadValues(url, vals)
        Dim responseString As String = Encoding.UTF8.GetString(response)
        Dim str As String
        Dim öge() As String
        Dim da As DataRow

        ' Reads one line at a time until ReadLine returns Nothing; a line whose first field is
        ' "to" is treated as the header and skipped.
        Using reader As StringReader = New StringReader(responseString)
            While True
                str = reader.ReadLine
                If str Is Nothing Then Exit While
                öge = str.Split(",")
                If Replace(öge(0), """", "") <> "to" Then
                    da = dtGonderilenMailler.NewRow()
                    da.Item("Deger1") = Replace(öge(0), """", "")
                    da.Item("Deger2") = Replace(öge(1), """", "")
                    da.Item("Deger3") = Replace(öge(2), """", "")
                    da.Item("Deger4") = Replace(öge(3), """", "")
                    da.Item("Deger5") = Replace(öge(4), """", "")
                    da.Item("Deger6") = Replace(öge(5), """", "")
                    da.Item("Deger7") = Replace(öge(6), """", "")
                    da.Item("Deger8") = Replace(öge(7), """", "")
                    da.Item("Deger9") = Replace(öge(8), """", "")
                    dtGonderilenMailler.Rows.Add(da)
                End If
            End While
        End Using

        grdDetayliMailDurumlari.DataSource = dtGonderilenMailler
        Exit Sub

' Any error in the request, the decode or the row building lands here with its description.
Hata:
        MsgBox("Gönderim durum kayıtları alınamadı : " & Err.Description, MsgBoxStyle.Critical, "Uyarı")
    End Sub

#End Region

#Region "Grid Islemleri"

    ''' <summary>
    ''' Builds a table whose column names come from the file's first record. Quoted fields are
    ''' honoured, and each later record becomes one row.
    ''' </summary>
    Private Shared Function GetDataTabletFromCSVFile(ByVal csv_file_path As String) As DataTable
        Dim csvData As New DataTable()
        Try
            Using csvReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(csv_file_path)
                csvReader.SetDelimiters(New String() {","})
                csvReader.HasFieldsEnclosedInQuotes = True
                Dim colFields As String() = csvReader.ReadFields()
                For Each column As String In colFields
                    Dim datecolumn As New DataColumn(column)
                    datecolumn.AllowDBNull = True
                    csvData.Columns.Add(datecolumn)
                Next

                While Not csvReader.EndOfData
                    Dim fieldData As String() = csvReader.ReadFields()
                    For i As Integer = 0 To fieldData.Length - 1
                        ' Empty fields are set to Nothing so the row stores them as DBNull rather
                        ' than empty strings.
                        If fieldData(i) = "" Then
                            fieldData(i) = Nothing
                        End If
                    Next

                    csvData.Rows.Add(fieldData)
                End While
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Uyarı")
        End Try

        Return csvData

    End Function

    Private Sub cmdExcelGonderilenExport_Click(sender As Object, e As EventArgs) Handles cmdExcelGonderilenExport.Click
        ' The three handlers below each pass a grid and a title to the shared print and export
        ' helper.
        ClsGridControlTools.GridRenkliYazdir(grdGonderilmisListe, "Mail Listesi")
    End Sub

    Private Sub cmdHataliMailYazdir_Click(sender As Object, e As EventArgs) Handles cmdHataliMailYazdir.Click
        ClsGridControlTools.GridRenkliYazdir(grdHataliMailList, "Hatalı Mail Listesi")
    End Sub

    Private Sub cmdDetayliMailYazdir_Click(sender As Object, e As EventArgs) Handles cmdDetayliMailYazdir.Click
        ClsGridControlTools.GridRenkliYazdir(grdDetayliMailDurumlari, "Hatalı Mail Listesi")
    End Sub
#End Region

#Region "Grup Sil"
    ''' <summary>
    ''' Deletes every address row of the focused group for this ApiKey and then reloads the group
    ''' list.
    ''' </summary>
    Private Sub cmdGrupSil_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdGrupSil.ButtonClick

        Dim grpAd As String = grdMailGrupList.GetRowCellValue(grdMailGrupList.FocusedRowHandle, "GrupAd")

        ' Any answer other than Yes cancels the delete.
        If MsgBox(grpAd & " Grup kaydını ve içinde yeralan tüm mail kayıtlarını silmek istediğinize emin misiniz?", vbQuestion + vbYesNo, "Önemli Uyarı") <> vbYes Then Exit Sub

        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_MailList Where ApiKey = '" + GLCODE.GlApiKey + "' And GrupAd = '" & Replace(grpAd, "'", "''") & "'")

        PbMailGruplariYukle()

    End Sub

    ''' <summary>
    ''' Copies the focused sent package's subject and HTML body into the compose editors, switches
    ''' to the first tab and loads that package's attachment rows.
    ''' </summary>
    Private Sub cmdMailGetir_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdMailGetir.ButtonClick

        Dim Konu, MesajiGetir As String

        Konu = grdGonderilmisListeList.GetRowCellValue(grdGonderilmisListeList.FocusedRowHandle, "Konu")
        MesajiGetir = grdGonderilmisListeList.GetRowCellValue(grdGonderilmisListeList.FocusedRowHandle, "BodyText")

        txtMailKonu.Text = Konu
        txtMailHTML.BodyHtml = MesajiGetir

        tabMail.SelectedTabPageIndex = 0

        Dim WhereClause As String
        ' Rounding removes any fractional part, so the value placed in the query is a whole
        ' number; 125.0 becomes "125".
        WhereClause = Math.Round(CDbl(grdGonderilmisListeList.GetRowCellValue(grdGonderilmisListeList.FocusedRowHandle, "KayitID")), 0)

        dtDosyalar = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_GonderilenDosya Where MailKayitID =" & WhereClause & "  And ApiKey = '" + GLCODE.GlApiKey + "'").Tables(0)
        grdDosyalar.DataSource = dtDosyalar

    End Sub

#End Region

#Region "Mail Ayarlar"

    ''' <summary>
    ''' Saves the current subject and HTML as a new TblMail_MailImza row with ApiTip 1.
    ''' </summary>
    Private Sub cmdYeniImza_Click(sender As Object, e As EventArgs) Handles cmdYeniImza.Click

        ' A failure in any later step, including the save, is reported and the unsaved row dropped.
        On Error GoTo Hata
        If String.IsNullOrEmpty(txtMailKonu.Text) Then
            MsgBox("Lütfen imza için mail konusu girişi yapınız.", MsgBoxStyle.Information, "Uyarı")
            txtMailKonu.Focus()
            Exit Sub
        End If

        ' Len of Nothing is 0, so a missing body is rejected along with any body shorter than ten
        ' characters.
        If Len(txtMailHTML.BodyHtml) < 10 Then
            MsgBox("Lütfen imza için mail tasarımı üzerinde çalışmanızı yapınız", MsgBoxStyle.Information, "Uyarı")
            txtMailHTML.Focus()
            Exit Sub
        End If

        If MsgBox("Tasarımınızı İmza Olarak Kaydetmek İstediğinize Emin misiniz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Uyarı") = MsgBoxResult.No Then Exit Sub

        Dim dr As DataRow = dtApiImza.NewRow()
        dr.Item("ApiKey") = GlApiKey
        dr.Item("ApiTip") = 1
        dr.Item("ApiKonu") = txtMailKonu.Text
        dr.Item("ApiIcerik") = txtMailHTML.BodyHtml

        dtApiImza.Rows.Add(dr)

        ' Only the row just added is pending, so the insert mode save writes that one row.
        DBConn.oFactory.Fc_Kaydet(dtApiImza, DBHelper.RecMode.Insert, "Select * from TblMail_MailImza Where ApiSira=-1 And ApiKey = '" & GLCODE.GlApiKey & "'")
        Exit Sub

Hata:
        ' RejectChanges removes the added but unsaved row, so a later attempt does not insert it
        ' again.
        dtApiImza.RejectChanges()
        MsgBox("İmzanız kaydedilemedi : " & Err.Description, MsgBoxStyle.Critical, "Uyarı")
    End Sub

    ''' <summary>
    ''' Has the same steps and messages as cmdYeniImza_Click but stores the design with ApiTip 2.
    ''' </summary>
    Private Sub cmdYeniSablon_Click(sender As Object, e As EventArgs) Handles cmdYeniSablon.Click

        On Error GoTo Hata
        If String.IsNullOrEmpty(txtMailKonu.Text) Then
            MsgBox("Lütfen imza için mail konusu girişi yapınız.", MsgBoxStyle.Information, "Uyarı")
            txtMailKonu.Focus()
            Exit Sub
        End If

        If Len(txtMailHTML.BodyHtml) < 10 Then
            MsgBox("Lütfen imza için mail tasarımı üzerinde çalışmanızı yapınız", MsgBoxStyle.Information, "Uyarı")
            txtMailHTML.Focus()
            Exit Sub
        End If

        If MsgBox("Tasarımınızı İmza Olarak Kaydetmek İstediğinize Emin misiniz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Uyarı") = MsgBoxResult.No Then Exit Sub

        Dim dr As DataRow = dtApiImza.NewRow()
        dr.Item("ApiKey") = GlApiKey
        dr.Item("ApiTip") = 2
        dr.Item("ApiKonu") = txtMailKonu.Text
        dr.Item("ApiIcerik") = txtMailHTML.BodyHtml

        dtApiImza.Rows.Add(dr)

        DBConn.oFactory.Fc_Kaydet(dtApiImza, DBHelper.RecMode.Insert, "Select * from TblMail_MailImza Where ApiSira=-1 And ApiKey = '" & GLCODE.GlApiKey & "'")
        Exit Sub

Hata:
        dtApiImza.RejectChanges()
        MsgBox("Tasarımınız kaydedilemedi : " & Err.Description, MsgBoxStyle.Critical, "Uyarı")
    End Sub

#End Region

End Class
