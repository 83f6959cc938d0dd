' Loads and saves the SMS form's data. On load it fills the SMS group list, the credit and
' sender-title controls, the signature grid, and the report and send-date ranges. Saving phone
' numbers cleans the typed text, then sorts and de-duplicates the entries. Each entry becomes a
' new row under the chosen or newly typed group name, the rows are saved in one call, and the
' group list is reloaded. Each query here is filtered by the API key with single quotes doubled.
Imports System.Threading
Imports Araclar
Imports DevExpress.XtraEditors

Partial Public Class FrmSMSGonder
    Inherits XtraForm

    Private Sub PbImzaGetir()
        dtApiImza = oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_MailImza Where ApiKey ='" & Replace(GlApiKey, "'", "''") & "'").Tables(0)
        grdApiImza.DataSource = dtApiImza
        ' Only signature rows with ApiTip 3 show in the grid, though the table holds all of this
        ' key's signatures.
        grdApiImzaList.ActiveFilterString = "ApiTip =3"
    End Sub

    Private Sub cmdMailKaydet_Click(sender As Object, e As EventArgs) Handles cmdMailKaydet.Click
        On Error Resume Next
        If txtMailList.Text.Length < 5 Then
            MsgBox("Lütfen cep telefonu girişi yapınız.", MsgBoxStyle.Information, "Uyarı")
            txtMailList.Focus()
            Exit Sub
        End If
        ' Group kind 1 takes the name from the existing-group picker and kind 2 from the typed
        ' name, matching the choice made when rows are filled.
        If txtEkleGrupCins.EditValue = 1 And IsNothing(txtEkleMailGrup.EditValue) Then
            MsgBox("Lütfen grup seçimi yapınız.", MsgBoxStyle.Information, "Uyarı")
            txtEkleMailGrup.Focus()
            Exit Sub
        End If
        If txtEkleGrupCins.EditValue = 2 And txtEkleGrupAd.Text.Length = 0 Then
            MsgBox("Lütfen paket için bir grup adı giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtEkleGrupAd.Focus()
            Exit Sub
        End If

        ' No row has KayitID -1, so this returns an empty table with the list's columns, ready for
        ' new rows.
        Dim dtSms As DataTable = oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_SmsList Where  KayitID=-1  And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'").Tables(0)

        prgDurum.Visible = True
        Application.DoEvents()

        Dim LcMailler As String = FcCepDuzelt(txtMailList.Text)
        Dim AlMailler As ArrayList
        AlMailler = New ArrayList(Split(LcMailler, ";"))
        Dim LcOncekiMail As String = ""
        Dim LcMail As String = ""
        Dim Dr As DataRow
        Dim Lx As Integer

        ' Sorting puts equal numbers side by side, so comparing with the previous entry drops
        ' repeats. For example, "5551234;5559999;5551234" sorts to 5551234, 5551234, 5559999 and
        ' adds two rows.
        AlMailler.Sort()
        For Lx = 0 To AlMailler.Count - 1
            LcMail = AlMailler.Item(Lx).ToString
            ' Entries of five characters or fewer are skipped, including empty pieces from a
            ' trailing separator or blank line.
            If LcMail.Length > 5 Then

                If LcOncekiMail <> LcMail Then
                    Dr = dtSms.NewRow()
                    Dr("ApiKey") = GLCODE.GlApiKey
                    Dr("GrupAd") = IIf(txtEkleGrupCins.EditValue = 1, txtEkleMailGrup.EditValue, txtEkleGrupAd.Text)
                    Dr("CepTelefon") = Trim(LcMail)
                    dtSms.Rows.Add(Dr)

                    prgDurum.Text = Lx.ToString & "  Kontrol Ediliyor..."
                    Application.DoEvents()

                    LcOncekiMail = LcMail
                End If

            End If
        Next

        prgDurum.Text = "Kayıt Ediliyor... Lütfen Bekleyiniz..."
        prgDurum.Visible = True
        Application.DoEvents()
        Thread.Sleep(10)
        Application.DoEvents()

        ' Under On Error Resume Next, clearing Err here makes the check below reflect only the
        ' save.
        Err.Clear()
        oFactory.Fc_Kaydet(dtSms, DBHelper.RecMode.AddOnly, "Select * from TblMail_SmsList Where KayitID=-1 And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'")
        prgDurum.Visible = False
        ' A failed save is shown and the typed numbers stay in the box.
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata Kodu : " & Err.Number.ToString()) : Exit Sub

        txtMailList.Text = String.Empty
        txtEkleGrupAd.Text = String.Empty
        PbSmsGruplariYukle()

    End Sub
    Private Sub PbSmsGruplariYukle()
        ' Secim is a selection column starting at 0, and Sayisi counts the numbers per group. The
        ' same table feeds both the grid and the group picker.
        DtSmsGrup = oFactory.DataAdapter(CommandType.Text, "Select 0 As Secim,GrupAd,Count(KayitID) as Sayisi From TblMail_SmsList Where ApiKey ='" & Replace(GLCODE.GlApiKey, "'", "''") & "'  Group By GrupAd").Tables(0)
        grdSmsGrup.DataSource = DtSmsGrup
        txtEkleMailGrup.Properties.DataSource = DtSmsGrup
    End Sub
    Private Sub PbSmsBaslikGetir()
        ' A provider error code is shown and ends the method. Any other failure, such as no reply
        ' or no row in dtKullanici, ends at the settings warning.
        On Error GoTo L0
        Dim LcGelenCevap As String
        LcGelenCevap = Orjinatorler()
        ' A two-character reply is a provider error code. Any other reply is a tab-separated list
        ' of sender titles.
        If LcGelenCevap.Length = 2 Then  'Uzunlukları 2 ise hatalıdır.
            MsgBox(Fc_SmsHataMesaji(LcGelenCevap))
            Exit Sub
        End If
        Dim Basliklar As String() = LcGelenCevap.Split(New Char() {ControlChars.Tab})
        Dim i As Integer

        txtSmsDefaultBaslik.Properties.Items.Clear()
        For i = 0 To Basliklar.Count() - 1
            txtSmsDefaultBaslik.Properties.Items.Add(Basliklar(i))
        Next
        ' This needs at least one row in dtKullanici. Otherwise the error jumps to the settings
        ' warning.
        txtSmsDefaultBaslik.EditValue = dtKullanici.Rows(0)("SmsDefaultBaslik")
        Exit Sub
L0:
        MsgBox("Lütfen sms ayarlarınızı kontrol ediniz.", MsgBoxStyle.Information, "Uyarı")

    End Sub

    Private Sub FrmSMSGonder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PbSmsGruplariYukle()
        PbKontorGetir()
        PbImzaGetir()
        ' The report range runs from one day before now to 90 days ahead.
        KrBasTarih.Value = DateAdd(DateInterval.Day, -1, Now)
        KrBitTarih.Value = DateAdd(DateInterval.Day, 90, Now)

        txtIleriTarih.Properties.MinValue = Now()
        txtIleriTarih.EditValue = Now()

    End Sub

    Private Sub PbKontorGetir()
        'Kontör sorgulama
        On Error Resume Next
        ' Because of Resume Next, a failure here or in title loading still lets the credit count
        ' be filled.
        WebBrowser1.Navigate("https://login.mutlucell.com/creditbuy/?un=" & GLCODE.LcSmsKullanici)
        PbSmsBaslikGetir()

        txtHesap.Text = KonturSayisi()
    End Sub


    ''' <summary>
    ''' Dashes, spaces and commas are removed, and CR becomes the separator while LF is dropped. So
    ''' "555-12 34" CR LF "5556" gives "5551234;5556". Commas join numbers rather than splitting
    ''' them.
    ''' </summary>
    Private Function FcCepDuzelt(LcMailler As String) As String
        LcMailler = Replace(LcMailler, "-", "")
        LcMailler = Replace(LcMailler, " ", "")
        LcMailler = Replace(LcMailler, ",", "")
        LcMailler = Replace(LcMailler, vbCr, ";")
        LcMailler = Replace(LcMailler, vbLf, "")
        Return LcMailler
    End Function

End Class
