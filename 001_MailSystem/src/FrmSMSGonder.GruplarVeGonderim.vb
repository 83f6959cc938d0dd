' Handles the SMS side of the form: importing pasted phone lists into TblMail_SmsList, managing
' the stored groups, composing and sending messages, and showing the delivery report. Import maps
' each tab-separated column of the pasted text to a field by the order of headings in ListSecilen,
' builds every row in memory and saves them all in one insert. Sending reads the rows of the
' groups ticked in DtSmsGrup and picks one of two paths. If the text holds a placeholder token,
' each row gets its own filled-in message. Otherwise one bulk call carries a comma-joined number
' list. Every query is limited to the current GLCODE.GlApiKey.
Imports DevExpress.XtraEditors.Controls
Imports Araclar

Partial Public Class FrmSMSGonder
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub cmdAdresBilgiKontrol_Click(sender As Object, e As EventArgs) Handles cmdAdresBilgiKontrol.Click
        On Error GoTo Hata
        ' Fewer than 5 characters of pasted text, after NzStr turns an empty value into "", is
        ' treated as no list at all.
        If NzStr(txtMailList.Text, "").ToString.Length < 5 Then
            MsgBox("Lütfen cep telefonu listenizi giriniz veya excel'den yapıştırınız.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        Dim Mesaj As String
        Dim MailList As String
        Dim MailListA As String = txtMailList.Text
        Dim sr As New System.IO.StringReader(MailListA)
        Dim DtProg As DataTable
        Dim DtMail As DataRow

        Mesaj = String.Empty

        Using sr
            Dim Sayac As Integer = 0
            Dim Mcep, Mad, Mfirma, Mgrup, Md1, Md2, Md3, Md4, Md5 As Integer

            ' -1 means the heading is not selected, so its field is skipped. Otherwise the value
            ' is the zero-based column position in each pasted line. If a heading appears twice,
            ' the later position wins.
            Mcep = -1 : Mad = -1 : Mfirma = -1 : Mgrup = -1 : Md1 = -1 : Md2 = -1 : Md3 = -1 : Md4 = -1 : Md5 = -1
            For i As Integer = 0 To ListSecilen.Items.Count - 1
                If ListSecilen.Items.Item(i) = "CepTelefon" Then Mcep = i
                If ListSecilen.Items.Item(i) = "AdSoyad" Then Mad = i
                If ListSecilen.Items.Item(i) = "Firma" Then Mfirma = i
                If ListSecilen.Items.Item(i) = "Grup" Then Mgrup = i
                If ListSecilen.Items.Item(i) = "Ozelalan1" Then Md1 = i
                If ListSecilen.Items.Item(i) = "Ozelalan2" Then Md2 = i
                If ListSecilen.Items.Item(i) = "Ozelalan3" Then Md3 = i
                If ListSecilen.Items.Item(i) = "Ozelalan4" Then Md4 = i
                If ListSecilen.Items.Item(i) = "Ozelalan5" Then Md5 = i
            Next

            prgDurum.Visible = True

            'Tabloyu tam tanımla ki newrow alınca bozulmasın.
            DtProg = oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_SmsList Where  KayitID=-1  And ApiKey = '" & GLCODE.GlApiKey & "'").Tables(0)
            Do
                MailList = sr.ReadLine
                If MailList Is Nothing Then Exit Do

                ' Blank lines are skipped and are not counted in Sayac or checked against the
                ' heading count.
                If MailList = "" Then Continue Do

                Dim MailList_Split() As String = MailList.Split(ControlChars.Tab)

                ' Every non-blank line must split into exactly as many tab-separated fields as
                ' there are selected headings. For example, three headings and the line
                ' "5551234567<tab>Ali" gives 2 fields. The import then stops before any row is
                ' saved, because the insert only runs after the loop.
                If Not MailList_Split.Length = ListSecilen.Items.Count Then
                    MsgBox("Aktarılacak veri alan sütun adeti ile, seçilmiş başlık adetleri birbirlerini tutmamaktadır. Lütfen kontrol ediniz." & vbCrLf &
                           "Aktarılacak Veri Başlık Adeti : " & MailList_Split.Length.ToString() & vbCrLf &
                           "Seçilmiş Veri Başlık Adeti : " & ListSecilen.Items.Count.ToString)
                    Exit Sub
                End If
                ' DoEvents lets the form repaint and respond while a long pasted list is
                ' processed.
                Application.DoEvents()
                DtMail = DtProg.NewRow

                DtMail("ApiKey") = GLCODE.GlApiKey
                ' The phone field goes through FcCepDuzelt first. When that returns Nothing the
                ' column is left at its default. The same Mesaj variable is reused here only as a
                ' temporary.
                If Mcep > -1 Then
                    Mesaj = FcCepDuzelt(MailList_Split(Mcep))
                    If Not IsNothing(Mesaj) Then
                        DtMail("CepTelefon") = Mesaj
                    End If
                End If

                If Mad > -1 Then
                    ' Empty fields are not written, so the column keeps the new row's default
                    ' value instead of an empty string.
                    If MailList_Split(Mad).Length > 0 Then DtMail("AdSoyad") = MailList_Split(Mad)
                End If
                If Mfirma > -1 Then
                    If MailList_Split(Mfirma).Length > 0 Then DtMail("FirmaAd") = MailList_Split(Mfirma)
                End If
                ' The group name comes from the pasted column when a Grup heading is selected.
                ' Otherwise txtEkleGrupCins decides. EditValue 1 takes the group picked in
                ' txtEkleMailGrup. Any other value needs a typed name in txtEkleGrupAd, and
                ' without one the whole import stops with nothing saved.
                If Mgrup > -1 Then
                    If MailList_Split(Mgrup).Length > 0 Then DtMail("GrupAd") = MailList_Split(Mgrup)
                Else
                    If txtEkleGrupCins.EditValue = 1 Then
                        DtMail("GrupAd") = txtEkleMailGrup.EditValue
                    Else
                        If txtEkleGrupAd.Text.Length > 0 Then
                            DtMail("GrupAd") = txtEkleGrupAd.Text
                        Else
                            MsgBox("Mail grup adı giriniz.", MsgBoxStyle.Information, "Uyarı")
                            txtEkleGrupAd.Focus()
                            Exit Sub
                        End If
                    End If
                End If
                If Md1 > -1 Then
                    If MailList_Split(Md1).Length > 0 Then DtMail("OzelAlan1") = MailList_Split(Md1)
                End If
                If Md2 > -1 Then
                    If MailList_Split(Md2).Length > 0 Then DtMail("OzelAlan2") = MailList_Split(Md2)
                End If
                If Md3 > -1 Then
                    If MailList_Split(Md3).Length > 0 Then DtMail("OzelAlan3") = MailList_Split(Md3)
                End If
                If Md4 > -1 Then
                    If MailList_Split(Md4).Length > 0 Then DtMail("OzelAlan4") = MailList_Split(Md4)
                End If
                If Md5 > -1 Then
                    If MailList_Split(Md5).Length > 0 Then DtMail("OzelAlan5") = MailList_Split(Md5)
                End If

                DtProg.Rows.Add(DtMail)
                Sayac += 1
                prgDurum.Text = Sayac.ToString & "  Kontrol Ediliyor..."
                Application.DoEvents()

            Loop

            ' All collected rows are inserted in one call, after every line has passed the checks.
            ' When the insert fails, Kayit keeps -1 and the pasted list stays for another try.
            Dim Kayit As Long = -1
            Kayit = oFactory.Fc_Kaydet(DtProg, DBHelper.RecMode.Insert, "Select * from TblMail_SmsList Where KayitID=-1 And ApiKey = '" & GLCODE.GlApiKey & "'")
            ' The group grid is reloaded before the insert result is checked, so it is refreshed
            ' on success and on failure alike.
            PbSmsGruplariYukle()

            prgDurum.Visible = False
            If Kayit = -1 Then Exit Sub
            txtMailList.Text = String.Empty

            txtEkleGrupAd.Text = String.Empty

            TabAnaKontrol.SelectedTabPageIndex = 0

        End Using

        Exit Sub

' Resume Next continues at the statement after the one that raised the error. So after the message
' is shown, the loop or the save carries on instead of stopping.
Hata:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata Kodu : " & Err.Number.ToString())
        Resume Next

    End Sub

    ''' <summary>
    ''' Double-clicking moves a heading from ListSecilen back to ListSecim and out of the column
    ''' mapping. The remaining headings shift up one position, which changes which pasted column
    ''' each of them reads.
    ''' </summary>
    Private Sub ListSecilen_DoubleClick(sender As Object, e As EventArgs) Handles ListSecilen.DoubleClick

        If IsNothing(ListSecilen.SelectedItem) Then Exit Sub
        ListSecim.Items.Add(ListSecilen.SelectedItem)
        ListSecilen.Items.Remove(ListSecilen.SelectedItem)

    End Sub

    ''' <summary>
    ''' A chosen heading is appended to the end of ListSecilen, so the order of double-clicks sets
    ''' the column order. Picking CepTelefon then AdSoyad means column 0 is the phone and column 1
    ''' the name.
    ''' </summary>
    Private Sub ListSecim_DoubleClick(sender As Object, e As EventArgs) Handles ListSecim.DoubleClick

        If IsNothing(ListSecim.SelectedItem) Then Exit Sub
        ListSecilen.Items.Add(ListSecim.SelectedItem)
        ListSecim.Items.Remove(ListSecim.SelectedItem)

    End Sub

    Private Sub txtEkleGrupCins_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtEkleGrupCins.SelectedIndexChanged

        ' Value 1 shows the existing-group picker and value 2 shows the free-text name box. Value
        ' 3 hides both, but import still treats it like 2 and requires a typed name.
        Select Case txtEkleGrupCins.EditValue
            Case 1 :
                txtEkleGrupAd.Visible = False
                txtEkleMailGrup.Visible = True
            Case 2 :
                txtEkleGrupAd.Visible = True
                txtEkleMailGrup.Visible = False
            Case 3 :
                txtEkleGrupAd.Visible = False
                txtEkleMailGrup.Visible = False
        End Select

    End Sub

    Private Sub cmdYeniAdres_Click(sender As Object, e As EventArgs) Handles cmdYeniAdres.Click
        txtEkleGrupAd.Text = String.Empty
        txtEkleGrupCins.EditValue = 1
        txtEkleMailGrup.EditValue = DBNull.Value
        txtMailList.Text = String.Empty
    End Sub

    Private Sub cmdMailList_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles cmdMailList.ButtonClick

        ' Uses the GrupAd of the focused row in the group grid. The grid is reloaded once the
        ' modal list dialog closes.
        Dim GrupAd As String = CType(grdSmsGrupList.GetRowCellValue(grdSmsGrupList.FocusedRowHandle, "GrupAd"), String)

        Dim FrmListe As New FrmSmsListesi(GrupAd)
        FrmListe.ShowDialog()

        PbSmsGruplariYukle()

    End Sub

    Private Sub cmdGrupSil_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles cmdGrupSil.ButtonClick
        Dim GrupAdi As String = CType(grdSmsGrupList.GetRowCellValue(grdSmsGrupList.FocusedRowHandle, "GrupAd"), String)
        If MsgBox(GrupAdi & " Grup kaydını ve içinde yeralan tüm cep kayıtlarını silmek istediğinize emin misiniz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub

        ' Removes every row of that group under the current ApiKey. Single quotes in the name are
        ' doubled so the name stays inside the SQL string literal.
        oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_SmsList Where ApiKey = '" & GLCODE.GlApiKey & "' And GrupAd = '" & Replace(GrupAdi, "'", "''") & "'")
        PbSmsGruplariYukle()

    End Sub


    Private Sub cmdAdEkle_Click(sender As Object, e As EventArgs) Handles cmdAdEkle.Click
        ' The tokens appended by these buttons are matched by cmdSMSGonder_Click and replaced with
        ' each recipient's field value when sending.
        txtMesaj.Text = txtMesaj.Text & " {AdSoyad} "
        txtMesaj.Focus()
    End Sub

    Private Sub cmdOzelAlan1_Click(sender As Object, e As EventArgs) Handles cmdOzelAlan1.Click
        txtMesaj.Text = txtMesaj.Text & " {OzelAlan1} "
        txtMesaj.Focus()

    End Sub

    Private Sub cmdOzelAlan2_Click(sender As Object, e As EventArgs) Handles cmdOzelAlan2.Click
        txtMesaj.Text = txtMesaj.Text & " {OzelAlan2} "
        txtMesaj.Focus()
    End Sub

    Private Sub cmdOzelAlan3_Click(sender As Object, e As EventArgs) Handles cmdOzelAlan3.Click
        txtMesaj.Text = txtMesaj.Text & " {OzelAlan3} "
        txtMesaj.Focus()
    End Sub


    Private Sub cmdOzelAlan4_Click(sender As Object, e As EventArgs) Handles cmdOzelAlan4.Click
        txtMesaj.Text = txtMesaj.Text & " {OzelAlan4} "
        txtMesaj.Focus()
    End Sub

    Private Sub txtMesaj_EditValueChanged(sender As Object, e As EventArgs) Handles txtMesaj.EditValueChanged
        txtKarakterSayisi.Text = Len(txtMesaj.Text).ToString
        ' This is the number of 160-character parts, rounded up. Length 160 gives 1 + 0.4955555 =
        ' 1.4955555, which rounds to 1. Length 161 gives 1.00625 + 0.4955555 = 1.5018, which
        ' rounds to 2. Length 0 gives 0. The bulk path's credit check multiplies by this value.
        txtMesajSayisi.Text = Math.Round((Len(txtMesaj.Text) / 160) + 0.4955555, 0).ToString

    End Sub


    Private Sub cmdSMSGonder_Click(sender As Object, e As EventArgs) Handles cmdSMSGonder.Click
        Dim dt As DataTable
        Dim Mesaj As String
        Dim Cevap As String
        ' "$" marks that no failed reply has been seen. Any reply not starting with "$" replaces
        ' it and decides the final message.
        Dim Hatali As String = "$"

        Cevap = String.Empty

        Dim CepSayisi As Integer = 0
        Dim Cepler As String = String.Empty
        Dim i, m As Integer
        Dim Mesaji As String
        If NzStr(txtSmsDefaultBaslik.EditValue, "").ToString.Length < 3 Then
            MsgBox("Lütfen mesaj başlığınızı seçiniz.", MsgBoxStyle.Information, "Uyarı")
            txtSmsDefaultBaslik.Focus()
            Exit Sub
        End If

        Dim SecilenGrup As String = String.Empty
        For i = 0 To DtSmsGrup.Rows.Count - 1
            If DtSmsGrup.Rows(i)("Secim") = 1 Then SecilenGrup += " GrupAd = '" & Replace(DtSmsGrup.Rows(i)("GrupAd").ToString, "'", "''") & "' or"
        Next

        ' The confirmation is asked before checking whether any group is ticked, so answering Yes
        ' can still end in the "select groups" message.
        If MsgBox("Mesaj Göndermek İstediğinize Emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Uyarı") = MsgBoxResult.No Then
            Exit Sub
        End If

        If SecilenGrup = String.Empty Then
            MsgBox("Lütfen sms göndermek istediğiniz grupları seçiniz. Aynı cep telefonu farklı gruplarda yeralsa bile TEK sms gönderilir.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If


        SecilenGrup = "(" & Mid(SecilenGrup, 1, SecilenGrup.Length - 2) & ")"
        Mesaj = FcMesajKarakterDuzelt(txtMesaj.Text)
        Dim YontemId As Integer = 1
        ' InStr returns a position, and any non-zero result counts as true here. Any token moves
        ' sending to the per-row path, which selects every row of the groups. A number stored in
        ' two ticked groups is therefore sent twice there. The bulk path groups by CepTelefon, so
        ' each number appears once.
        If InStr(Mesaj, "{AdSoyad}") Or InStr(Mesaj, "{OzelAlan1}") Or InStr(Mesaj, "{OzelAlan2}") Or InStr(Mesaj, "{OzelAlan3}") Or InStr(Mesaj, "{OzelAlan4}") Or InStr(Mesaj, "{OzelAlan5}") Then
            YontemId = 2
            dt = oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_SmsList Where ApiKey ='" & GLCODE.GlApiKey & "' And  " & SecilenGrup & " ").Tables(0)
        Else
            YontemId = 1
            dt = oFactory.DataAdapter(CommandType.Text, "Select CepTelefon From TblMail_SmsList Where ApiKey ='" & GLCODE.GlApiKey & "' And  " & SecilenGrup & " Group By CepTelefon ").Tables(0)
        End If

        If dt.Rows.Count > 0 Then

            For m = 0 To dt.Rows.Count - 1

                If YontemId = 2 Then
                    Mesaji = Mesaj
                    ' Tokens are replaced starting from the shared template for each row, and
                    ' missing field values become empty text. For example "Hi {AdSoyad}" with
                    ' AdSoyad null becomes "Hi ".
                    If InStr(Mesaji, "{AdSoyad}") > 0 Then
                        Mesaji = Replace(Mesaji, "{AdSoyad}", NzStr(dt.Rows(m)("AdSoyad"), ""))
                    End If
                    If InStr(Mesaji, "{OzelAlan1}") > 0 Then
                        Mesaji = Replace(Mesaji, "{OzelAlan1}", NzStr(dt.Rows(m)("OzelAlan1"), ""))
                    End If
                    If InStr(Mesaji, "{OzelAlan2}") > 0 Then
                        Mesaji = Replace(Mesaji, "{OzelAlan2}", NzStr(dt.Rows(m)("OzelAlan2"), ""))
                    End If
                    If InStr(Mesaji, "{OzelAlan3}") > 0 Then
                        Mesaji = Replace(Mesaji, "{OzelAlan3}", NzStr(dt.Rows(m)("OzelAlan3"), ""))
                    End If
                    If InStr(Mesaji, "{OzelAlan4}") > 0 Then
                        Mesaji = Replace(Mesaji, "{OzelAlan4}", NzStr(dt.Rows(m)("OzelAlan4"), ""))
                    End If
                    If InStr(Mesaji, "{OzelAlan5}") > 0 Then
                        Mesaji = Replace(Mesaji, "{OzelAlan5}", NzStr(dt.Rows(m)("OzelAlan5"), ""))
                    End If
                    Cepler = NzStr(dt.Rows(m)("CepTelefon"), "")

                    ' When unchecked, the message goes with ClsAktif.Simdi as its time. When
                    ' checked, it goes with the date chosen in txtIleriTarih.
                    If Not ChkIleriTarih.Checked Then
                        Cevap = ModuleSmsGonder.FcSmsGonder(Mesaji, Cepler, ClsAktif.Simdi, txtSmsDefaultBaslik.EditValue, "", LcDil.EditValue)
                    Else
                        Cevap = ModuleSmsGonder.FcSmsGonder(Mesaji, Cepler, txtIleriTarih.EditValue, txtSmsDefaultBaslik.EditValue, "", LcDil.EditValue)
                    End If
                    ' A failed reply is kept, so a later success cannot hide it. With no reply at all
                    ' (XMLPOST has shown why) the remaining rows are not tried.
                    If Mid(Cevap, 1, 1) <> "$" Then Hatali = Cevap
                    If Cevap Is Nothing Then Exit For

                Else
                    ' Numbers are joined with a trailing comma, for example "5551,5552,".
                    ' CepSayisi counts the rows for the limit and credit checks below.
                    Cepler += dt.Rows(m)("CepTelefon") & ","
                    CepSayisi += 1
                End If
            Next
        End If

        If YontemId = 1 Then
            ' The 50,000 limit and the credit check apply only to the bulk path. In the per-row
            ' path the messages were already sent inside the loop.
            If CepSayisi > 50000 Then
                MsgBox("Bir anda en fazla 50.000 Adet mail gönderilebilinir. Lütfen seçili grup sayınızı azaltınız.", MsgBoxStyle.Critical, "Uyarı")
                Exit Sub
            End If

            ' Needed credit is recipients times message parts. For example, 1,000 numbers with 2
            ' parts needs 2,000, which is more than a balance of 1,500, so nothing is sent.
            If (CepSayisi * CInt(txtMesajSayisi.Text)) > CInt(txtHesap.Text) Then
                MsgBox("Mesajı Gönderebileceğiniz yeterli kontur bulunamaktadır.  Lütfen kişi sayısında seçimi azaltın veya kontur satın alın")
                Exit Sub
            End If

            ' Fewer than 5 characters means no usable number was collected, for example when the
            ' groups returned no rows, and the method ends silently.
            If Cepler.Length < 5 Then Exit Sub

            If Not ChkIleriTarih.Checked Then
                Cevap = ModuleSmsGonder.FcSmsGonder(Mesaj, Cepler, ClsAktif.Simdi, txtSmsDefaultBaslik.EditValue, "", LcDil.EditValue)
            Else
                Cevap = ModuleSmsGonder.FcSmsGonder(Mesaj, Cepler, txtIleriTarih.EditValue, txtSmsDefaultBaslik.EditValue, "", LcDil.EditValue)
            End If

        End If

        ' In the per-row path a failed reply wins over the last one. Nothing sent (no rows) or no
        ' reply ends here. A reply starting with "$" counts as success, and anything else is
        ' turned into an error text.
        If Hatali <> "$" Then Cevap = Hatali
        If Cevap = String.Empty Then Exit Sub

        If Cevap.Substring(0, 1) <> "$" Then
            MsgBox(ModuleSmsGonder.Fc_SmsHataMesaji(Cevap))
        Else
            MsgBox("SMS Başarı İle Gönderilmiştir. Durum Raporundan Kontrol Edebilirsiniz.", MsgBoxStyle.Information, "Uyarı")
            ' Runs only after a successful reply.
            PbKontorGetir()
        End If

    End Sub



    Private Sub cmdSmsDurumKontrol_Click(sender As Object, e As EventArgs) Handles cmdSmsDurumKontrol.Click
        Dim Satir As String
        Dim DtSMS As New DataTable
        ' The twelve columns match the twelve tab-separated fields of each report line, read by
        ' position below.
        DtSMS.Columns.Add("PAKETKOD", System.Type.GetType("System.String"))
        DtSMS.Columns.Add("GONDERIMTARIH", System.Type.GetType("System.String"))
        DtSMS.Columns.Add("SMSDURUM", System.Type.GetType("System.String"))
        DtSMS.Columns.Add("BASLIK", System.Type.GetType("System.String"))
        DtSMS.Columns.Add("KREDI", System.Type.GetType("System.Double"))
        DtSMS.Columns.Add("GONADET", System.Type.GetType("System.Double"))
        DtSMS.Columns.Add("BASARILI", System.Type.GetType("System.Double"))
        DtSMS.Columns.Add("BASARISIZ", System.Type.GetType("System.Double"))
        DtSMS.Columns.Add("ZAMANASIM", System.Type.GetType("System.Double"))
        DtSMS.Columns.Add("BEKLEYEN", System.Type.GetType("System.Double"))
        DtSMS.Columns.Add("DIGER", System.Type.GetType("System.Double"))
        DtSMS.Columns.Add("IADE", System.Type.GetType("System.Double"))

        ' The report is requested for the KrBasTarih to KrBitTarih range, with both dates passed
        ' through GLCODE.FcDateTime first.
        Dim Durum As String = ModuleSmsGonder.SmsDurumRaporu(GLCODE.FcDateTime(KrBasTarih.Value), GLCODE.FcDateTime(KrBitTarih.Value))
        ' No reply (already shown) or a two-character error code is not report data.
        If Durum Is Nothing Then Exit Sub
        If Durum.Length = 2 Then MsgBox(Fc_SmsHataMesaji(Durum)) : Exit Sub
        Dim dr As DataRow

        Using Sr As New System.IO.StringReader(Durum)

            Do
                Satir = Sr.ReadLine
                If Satir Is Nothing Then Exit Do

                ' Each report line must hold at least twelve fields. The numeric ones are
                ' converted with CDbl, so a non-numeric value raises an error. This handler has no
                ' error trap of its own.
                Dim Alanlar() As String = Satir.Split(ControlChars.Tab)


                dr = DtSMS.NewRow
                dr("PAKETKOD") = Alanlar(0)
                dr("GONDERIMTARIH") = Alanlar(1)
                ' The raw status value is shown as converted by FcSMSDurum, not as received.
                dr("SMSDURUM") = FcSMSDurum(Alanlar(2))
                dr("BASLIK") = Alanlar(3)
                dr("KREDI") = CDbl(Alanlar(4))
                dr("GONADET") = CDbl(Alanlar(5))
                dr("BASARILI") = CDbl(Alanlar(6))
                dr("BASARISIZ") = CDbl(Alanlar(7))
                dr("ZAMANASIM") = CDbl(Alanlar(8))
                dr("BEKLEYEN") = CDbl(Alanlar(9))
                dr("DIGER") = CDbl(Alanlar(10))
                ' ".0" is removed before conversion, so "3.0" becomes "3" and then 3. The removal
                ' applies anywhere in the text, so "10.05" would become "105".
                dr("IADE") = CDbl(Replace(Alanlar(11), ".0", ""))

                DtSMS.Rows.Add(dr)

            Loop
        End Using

        ' The grid is bound to a new table each time, replacing the previous report.
        grdList.DataSource = DtSMS
    End Sub

    Private Sub ChkIleriTarih_CheckedChanged(sender As Object, e As EventArgs) Handles ChkIleriTarih.CheckedChanged
        ' The future-date field is read-only unless scheduled sending is checked. The checkbox
        ' alone decides which time cmdSMSGonder_Click passes.
        txtIleriTarih.Properties.ReadOnly = Not ChkIleriTarih.Checked

    End Sub


End Class
