Imports System.Net
Imports System.IO
Public Class FrmGirisKart
    ''' <summary>
    ''' Counts failed attempts for the life of this form. The login and reminder buttons both add to
    ''' it.
    ''' </summary>
    Dim LcKacinci As Integer = 0

    Private Sub btnCikis_Click(sender As System.Object, e As System.EventArgs) Handles btnCikis.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Checks both fields, then looks up a user row by license key, user name and password. A miss
    ''' counts a failure; a match hides this form, runs a version check and opens the main menu.
    ''' </summary>
    Private Sub btnGiris_Click(sender As System.Object, e As System.EventArgs) Handles btnGiris.Click
        ' Any runtime error jumps to Hata, which shows the error description and number in a
        ' message box.
        On Error GoTo Hata

        If txtKullanici.Text.Length = 0 Then
            MsgBox("Lütfen kullanıcı adınızı giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtKullanici.Focus()
            Exit Sub
        End If

        If txtSifre.Text.Length = 0 Then
            MsgBox("Lütfen kullanıcı şifrenizi giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtSifre.Focus()
            Exit Sub
        End If

        If Not My.Computer.Network.IsAvailable Then
            MsgBox("İnternet bağlantınız bulunamadı.Lütfen internetinizi kontrol ediniz.")
        End If
        Dim LcKullaniciAd As String = txtKullanici.Text
        Dim LcSifre As String = txtSifre.Text

        ' Single quotes in each value are doubled so each literal stays closed, e.g. O'Neil
        ' becomes O''Neil. The key, user name and password must all match the same row.
        Dim LcSQL As String = "Select * from TblMail_Kullanici Where ApiKey = '" & Replace(GlApiKey, "'", "''") & "' And KullaniciAd = '" & Replace(LcKullaniciAd, "'", "''") & "' And Sifre = '" & Replace(LcSifre, "'", "''") & "'"
        Dim LcDt As DataTable = oFactory.DataAdapter(CommandType.Text, LcSQL).Tables(0)
        If LcDt.Rows.Count = 0 Then
            MsgBox("Kullanıcı adı veya şifreniz yanlış , lütfen tekrar deneyiniz", MsgBoxStyle.Critical, "Uyarı")
            ' With the demo license key, the fields are refilled with the demo credentials after a
            ' failed try, as in the Load handler.
            If GlApiKey = "YOUR_DEMO_API_KEY" Then
                txtKullanici.Text = "DEMO"
                txtSifre.Text = "DEMO"
            End If

            txtKullanici.Focus()
            LcKacinci = LcKacinci + 1
            ' This is an equality test, so the third counted failure ends the application.
            If LcKacinci = 3 Then
                Application.Exit()
            End If
            ' Only the password is cleared for the next attempt; the user name stays.
            txtSifre.Text = Nothing
            Exit Sub
        Else
            ' The form is hidden rather than closed, so the application keeps running while the
            ' next form is shown.
            Me.Hide()
            Dim DtVersiyon As DataTable = oFactory.DataAdapter(CommandType.Text, "Select * from VersiyonKontrol").Tables(0)
            ' Only the first row of VersiyonKontrol is read, and its Versiyon is compared with
            ' this form's label. If they differ and the user answers Yes, the update form opens
            ' and the main menu is never shown.
            If DtVersiyon.Rows(0)("Versiyon") <> Versiyon.Text Then
                If MsgBox("Programımızın yeni versiyonu bulunmaktadır : " & DtVersiyon.Rows(0)("Versiyon") & " İndirmek İstiyorsanız EVET Seçeneğini Seçiniz.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Versiyon Uyarısı") = MsgBoxResult.Yes Then
                    Dim Frm As New FrmGuncelleme
                    Frm.Show()
                    Exit Sub
                End If
            End If

            PbKullaniciYukle()
            ' NzStr turns a null column into an empty string before the SMS credentials go into
            ' shared variables.
            LcSmsKullanici = NzStr(LcDt.Rows(0)("SmsKullanici"), "")
            LcSmsSifre = NzStr(LcDt.Rows(0)("SmsSifre"), "")
            Dim FrmAnaMenu As New FrmAnaMenu
            FrmAnaMenu.Show()
            Exit Sub
        End If

Hata:
        MsgBox("Hata oluştu : " & Err.Description, MsgBoxStyle.Critical, "Hata Kodu : " & Err.Number.ToString)
    End Sub

    ''' <summary>
    ''' Downloads the body of a page under the configured base address as text; the constructor
    ''' turns it into the connection string. Any exception is swallowed and Nothing is returned.
    ''' </summary>
    Public Function AdslIpAdres() As String
        Try
            Dim cURL As String = My.Settings.BaglantiAdresi & "/sunu/TurboSMTP.aspx"

            Dim IPAdres As String = String.Empty

            Dim oRequest As WebRequest
            oRequest = WebRequest.Create(cURL)

            Using oResponse As HttpWebResponse = CType(oRequest.GetResponse, HttpWebResponse)
                Using oResponseStream As Stream = oResponse.GetResponseStream
                    Using oStreamReader As New StreamReader(oResponseStream)
                        IPAdres = oStreamReader.ReadToEnd
                        oStreamReader.Close()
                        oResponseStream.Close()
                        oResponse.Close()
                    End Using
                End Using
            End Using
            Return IPAdres
        Catch
        End Try
        Return Nothing
    End Function


    Public Sub New()
        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()

        Dim inif As New IniFile(Application.StartupPath & "\TurboSMTP.ini")
        Dim LcApi As String = inif.ReadValue("LISANS", "LisansKod")
        ' An empty license code shows a message and leaves GlApiKey unassigned.
        If LcApi.Length = 0 Then
            MsgBox("Lisans Dosyanız Bulunmamaktadır.Lütfen...")
            Me.Close()
        Else
            GlApiKey = LcApi
        End If

        Try
            Dim LcServerIP As String = AdslIpAdres()
            ' The downloaded text is passed to XValvitorCoz with a fixed key. Its result becomes
            ' the shared connection string that later oFactory queries use.
            Araclar.DBHelper.S_CONNECTION = XValvitorCoz(LcServerIP, "YOUR_DECRYPTION_KEY")
            Araclar.DBHelper.S_PROVIDER = "System.Data.SqlClient"
        Catch ex As Exception
            MsgBox("Veritabanı bağlantısı yapılamadı.", MsgBoxStyle.Critical, "Uyarı")
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the user by license key and name only. After the user confirms, it texts the stored
    ''' password to the contact's mobile through FcSmsGonder.
    ''' </summary>
    Private Sub btnBaglanti_Click(sender As System.Object, e As System.EventArgs) Handles btnBaglanti.Click
        On Error GoTo Hata

        If txtKullanici.Text.Length = 0 Then
            MsgBox("Lütfen kullanıcı adınızı giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtKullanici.Focus()
            Exit Sub
        End If

        Dim LcKullaniciAd As String = txtKullanici.Text

        Dim LcSQL As String = "Select * from TblMail_Kullanici Where ApiKey = '" & Replace(GlApiKey, "'", "''") & "' And KullaniciAd = '" & Replace(LcKullaniciAd, "'", "''") & "'"
        Dim LcDt As DataTable = oFactory.DataAdapter(CommandType.Text, LcSQL).Tables(0)
        If LcDt.Rows.Count = 0 Then
            MsgBox("Kullanıcı kaydı bulunamadı , lütfen tekrar deneyiniz", MsgBoxStyle.Critical, "Uyarı")
            txtKullanici.Focus()
            LcKacinci = LcKacinci + 1
            ' Here the limit is two failures, again checked by exact equality.
            If LcKacinci = 2 Then
                Application.Exit()
            End If
        Else
            LcSmsKullanici = LcDt.Rows(0)("SmsKullanici")
            LcSmsSifre = LcDt.Rows(0)("SmsSifre")
            If MsgBox("Kullanıcı Şifreniz Sayın " & LcDt.Rows(0)("YetkiliKisi") & " Cep Telefonuna Gönderilecektir. Göndermek İstiyorsanış EVET Seçeneğini Seçiniz", vbQuestion + vbYesNo, "Uyarı") = vbNo Then
                Exit Sub
            End If
            Dim Mesaj As String
            Dim Sonuc As String
            Mesaj = "Sayın ," & LcDt.Rows(0)("YetkiliKisi") & " Torrano TurboSMTP Toplu Mail Programi Sifreniz : " & LcDt.Rows(0)("Sifre")

            ' The arguments are the text, the recipient's mobile, a send time of now, the default
            ' sender title, and a time one day later, both times formatted by FcDateTime.
            Sonuc = FcSmsGonder(Mesaj, LcDt.Rows(0)("YetkiliCep"), FcDateTime(Now), LcDt.Rows(0)("SmsDefaultBaslik"), FcDateTime(DateAdd(DateInterval.Day, 1, Now)), 1)
            ' No reply: XMLPOST has already shown why.
            If Sonuc Is Nothing Then Exit Sub
            ' A reply starting with "$" counts as success; any other reply is passed to
            ' Fc_SmsHataMesaji for display. An empty reply makes Substring raise an error, which
            ' lands in Hata.
            If Sonuc.Substring(0, 1) <> "$" Then
                MsgBox(Fc_SmsHataMesaji(Sonuc))
                Exit Sub
            End If
            MsgBox("Kullanıcı Bilginiz Sistemde Yetkili " & LcDt.Rows(0)("YetkiliKisi") & "  Sistemde Kayıtlı Cep Telefonuna Gönderilmiştir.")

        End If
        Exit Sub

Hata:
        MsgBox("Hata oluştu : " & Err.Description, MsgBoxStyle.Critical, "Hata Kodu : " & Err.Number.ToString)
    End Sub

    ''' <summary>
    ''' Prefills the demo credentials when the license key is the demo key.
    ''' </summary>
    Private Sub FrmGirisKart_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If GlApiKey = "YOUR_DEMO_API_KEY" Then
            txtKullanici.Text = "DEMO"
            txtSifre.Text = "DEMO"
        End If
    End Sub
End Class
