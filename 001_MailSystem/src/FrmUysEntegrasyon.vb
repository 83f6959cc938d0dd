' Builds e-mail lists from a member database, and strips failed addresses from that database using
' lists fetched from a mail API. On load, the account row for GLCODE.GlApiKey supplies the
' member-database connection string kept in strConnString, and DtHatali gets its two columns.
' cmdUyeKategorileri fills DtGrup with member groups; cmdMailGruplariOlustur then needs DtGrup
' filled and calls FcDtMailler once per group to rebuild that group's rows in TblMail_MailList.
' cmdHataliMailList calls PbHataListesiGetir to collect bounced, complaint and unsubscribed
' addresses into DtHatali, then removes each one from the members' EMailAdres fields.
Imports Araclar.DBHelper
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Xml
Imports System.Net
Imports System.Collections.Specialized

Public Class FrmUysEntegrasyon

    ''' <summary>
    ''' Member groups shown in GridControl1; cmdMailGruplariOlustur refuses to run while it has no
    ''' rows, so cmdUyeKategorileri must be clicked first.
    ''' </summary>
    Dim DtGrup As New DataTable
    ''' <summary>
    ''' Empty until the form's Load sets it; every query against the member database in this form
    ''' connects with it.
    ''' </summary>
    Dim strConnString As String = String.Empty

    Private Sub cmdUyeKategorileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUyeKategorileri.Click
        Dim Da As New SqlClient.SqlDataAdapter
        Dim Cn As New SqlClient.SqlConnection
        Dim Cm As New SqlClient.SqlCommand
        Dim Ds As New DataSet

        Dim CmdText As String

        DtGrup.Clear()

        Cn.ConnectionString = strConnString

        ' Only groups of the UYE_KART table for DernekID 1, ordered by GrupKod, which is also the
        ' order lists are built in.
        CmdText = "SELECT P_TreeGrup.TabloAd, P_TreeGrup.GrupKod, P_TreeGrup.DernekID, P_TreeGrup.GrupAd, P_TreeGrup.SiraId " & _
                  " FROM P_TreeGrup WHERE(((P_TreeGrup.TabloAd) = 'UYE_KART') And ((P_TreeGrup.DernekID) = 1)) " & _
                  "Order By GrupKod "

        With Cm
            .Connection = Cn
            .CommandText = CmdText
            .CommandType = CommandType.Text
        End With

        Da.SelectCommand = Cm
        ' The adapter opens and closes the still-closed connection itself around the fill.
        Da.Fill(Ds)

        DtGrup = Ds.Tables(0)

        GridControl1.DataSource = DtGrup
        Da = Nothing
        Cn.Close()
        Cn = Nothing

    End Sub


    Private Sub cmdMailGruplariOlustur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMailGruplariOlustur.Click
        If DtGrup.Rows.Count = 0 Then
            MsgBox("Öncelikle grup yapınızı belirleyiniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        prgDurum.Properties.Minimum = 0
        ' The maximum is count minus one because EditValue takes the zero-based index; with three
        ' groups the bar runs 0 to 2.
        prgDurum.Properties.Maximum = DtGrup.Rows.Count - 1

        For i As Integer = 0 To DtGrup.Rows.Count - 1
            ' The prefixed code becomes a contains-pattern on Kategori: GrupKod 12 gives "A12" and
            ' the pattern "%A12%", which also matches a Kategori holding "A123".
            Dim LcGrupKod As String = "A" & DtGrup.Rows(i)("GrupKod")
            Dim LcGrupAd As String = DtGrup.Rows(i)("GrupAd")
            FcDtMailler(LcGrupKod, LcGrupAd)
            prgDurum.EditValue = i
            ' Lets the form repaint and the progress bar move while groups are processed on the UI
            ' thread.
            Application.DoEvents()
        Next

    End Sub

    ''' <summary>
    ''' Reads active members of one group from the member database, shows them in GridControl2, and
    ''' replaces that group's rows in TblMail_MailList for the current API key.
    ''' </summary>
    Private Sub FcDtMailler(ByVal LxGrupKod As String, ByVal LxGrupAd As String)

        Dim Da As New SqlClient.SqlDataAdapter
        Dim Cn As New SqlClient.SqlConnection
        Dim Cm As New SqlClient.SqlCommand
        Dim Ds As New DataSet
        Dim Dt As New DataTable
        Dim CmdText As String



        ''UyeDurumID = 1 Yani aktif olmalarına gore istiyoruz.
        CmdText = "SELECT M_UyeKart.UyeDurumID, [Ad] + ' ' + [Soyad] AS AdSoyad, M_DernekTanim.DernekAd, M_FirmaKart.FirmaAd, " &
                    "M_UyeKart.EMailAdres, M_UyeKart.Kategori FROM M_FirmaKart INNER JOIN (M_UyeKart INNER JOIN M_DernekTanim ON M_UyeKart.DernekID = M_DernekTanim.DernekID) " &
                    "ON M_FirmaKart.FirmaID = M_UyeKart.FirmaID WHERE(((M_UyeKart.UyeDurumID) = 1) And (Not (M_UyeKart.EMailAdres) Is Null)) And M_UyeKart.Kategori Like @Kategori"

        Dim DtKayit As DataTable
        Dim DrNewRecord As DataRow
        Dim LcMail As String = String.Empty

        Cn.ConnectionString = strConnString

        With Cm
            .Connection = Cn
            .CommandText = CmdText
            .CommandType = CommandType.Text
            ' The Kategori value travels as a parameter, while the delete and select below build
            ' their SQL by concatenating text.
            .Parameters.AddWithValue("@Kategori", "%" & LxGrupKod & "%")
        End With

        Da.SelectCommand = Cm
        Da.Fill(Ds)

        Dt = Ds.Tables(0)

        GridControl2.DataSource = Dt


        ''Once mevcut tabloyu temizle
        DBConn.oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_MailList Where ApiKey = '" & GLCODE.GlApiKey & "' And GrupAd = '" & Replace(LxGrupAd, "'", "''") & "'")

        ' The KayitID=-1 filter supplies a table with TblMail_MailList's columns; the new rows are
        ' added to it and saved together at the end.
        DtKayit = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_MailList Where  KayitID=-1  And ApiKey = '" & GLCODE.GlApiKey & "'").Tables(0)

        prgdurumdetay.Properties.Minimum = 0
        prgdurumdetay.Properties.Maximum = Dt.Rows.Count - 1

        For u As Integer = 0 To Dt.Rows.Count - 1

            ' Turkish letters and commas are rewritten before the address is stored.
            LcMail = FcMailDuzelt(Dt.Rows(u)("EMailAdres"))

            If IsNothing(LcMail) Then
                Continue For
            End If

            DrNewRecord = DtKayit.NewRow
            DrNewRecord("ApiKey") = GLCODE.GlApiKey
            DrNewRecord("EMailAdres") = LcMail

            ' DBNull.ToString gives an empty string, so null or empty names, firm names and
            ' association names leave the target column unset.
            If Dt.Rows(u)("AdSoyad").ToString.Length > 0 Then DrNewRecord("AdSoyad") = Dt.Rows(u)("AdSoyad")
            If Dt.Rows(u)("FirmaAd").ToString.Length > 0 Then DrNewRecord("FirmaAd") = Dt.Rows(u)("FirmaAd")
            ' The association name is stored in the generic OzelAlan1 column.
            If Dt.Rows(u)("DernekAd").ToString.Length > 0 Then DrNewRecord("OzelAlan1") = Dt.Rows(u)("DernekAd")

            DrNewRecord("GrupAd") = LxGrupAd
            DtKayit.Rows.Add(DrNewRecord)
            prgdurumdetay.EditValue = u
            Application.DoEvents()
        Next


        ' The built table goes to Fc_Kaydet in InsUp mode together with the same select text that
        ' produced its columns.
        DBConn.oFactory.Fc_Kaydet(DtKayit, RecMode.InsUp, "Select * from TblMail_MailList Where KayitID=-1 And ApiKey = '" & GLCODE.GlApiKey & "'")

        Da = Nothing
        Cn.Close()
        Cn = Nothing


    End Sub

    Private Sub FrmUysEntegrasyon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any runtime error below, including a failed query or failed decoding of the connection
        ' string, jumps to L0, which shows the error and closes the form.
        On Error GoTo L0

        Dim Dt As DataTable = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_Kullanici Where ApiKey = '" & GLCODE.GlApiKey & "'").Tables(0)

        If Dt.Rows.Count = 0 Then
            MsgBox("Tanımlı kullanıcı bilginiz bulunmamaktadır.", MsgBoxStyle.Information, "Uyarı")
            ' Without an account there is no connection string, so the form closes.
            Me.Close()
            Exit Sub
        End If

        TabUYS.SelectedTabPageIndex = 0

        ' Only the first account row is used; its stored UYSVeritabaniBaglanti value passed
        ' through PassX.XValvitorCoz becomes the connection string.
        strConnString = PassX.XValvitorCoz(Dt.Rows(0)("UYSVeritabaniBaglanti"), "YOUR_DECRYPTION_KEY")

        ' Columns are added once here so PbHataListesiGetir can add rows to DtHatali by column
        ' name.
        DtHatali.Columns.Add("HataliMailler", Type.GetType("System.String"))
        DtHatali.Columns.Add("HataSebebi", Type.GetType("System.String"))

        Exit Sub
L0:
        MsgBox("Veritabanı bağlantısı yapılamadı.Hata : " & Err.Description)
        Me.Close()

    End Sub


    ''Mail Yazımdaki hataları düzeltiyoruz özellikle TürkceKarakterler - Binlerce mail için.
    Private Function FcMailDuzelt(ByVal LcMail As String) As String

        LcMail = Replace(LcMail, "ı", "i")
        LcMail = Replace(LcMail, "İ", "i")
        LcMail = Replace(LcMail, "ş", "s")
        LcMail = Replace(LcMail, "ğ", "g")
        LcMail = Replace(LcMail, "ü", "u")
        LcMail = Replace(LcMail, "ö", "o")
        LcMail = Replace(LcMail, "ç", "c")
        LcMail = Replace(LcMail, ",", ";")

        Return LcMail

    End Function

    'Valid E-Mail What the Catch RegEx - Check e-mail using Regular Expression
    Public Function FcMailDogrula(ByVal email As String) As Boolean
        Try
            Return Regex.IsMatch(email, "\A(?:[a-z0-9!#$%&'*+/=?^_`{|}~-]+(?:\.[a-z0-9!#$%&'*+/=?^_`{|}~-]+)*@(?:[a-z0-9](?:[a-z0-9-]*[a-z0-9])?\.)+(?:[A-Z]{2}|com|org|net|gov|mil|biz|info|mobi|name|aero|jobs|museum)\b)\Z", RegexOptions.IgnoreCase)
        Catch ex As ArgumentException
            ' Syntax error in the regular expression
        End Try
    End Function

    ''' <summary>
    ''' Filled by PbHataListesiGetir with each address and a reason text, and shown in
    ''' grdHataliMailList.
    ''' </summary>
    Private DtHatali As New DataTable
    Private Sub cmdHataliMailList_Click(sender As Object, e As EventArgs) Handles cmdHataliMailList.Click

        If MsgBox("UYS ile TurboSMTP programı mail doğrulama kontrolünün yapılmasını onaylıyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Uyarı") = MsgBoxResult.No Then Exit Sub

        Dim Dt As New DataTable()
        Dim LcMail As String = String.Empty
        Dim oDb As DbHelperExt

        ' The shared connection and provider settings point at the member database before oDb is
        ' created.
        DbHelperExt.S_CONNECTIONEXC = strConnString
        DbHelperExt.S_PROVIDEREXC = "System.Data.SqlClient"
        oDb = New DbHelperExt()

        ''Mail Doğrulama yap bakalim.Hataliysa sil gonderme dursun !!!!
        PbHataListesiGetir()

        If DtHatali.Rows.Count = 0 Then
            MsgBox("Hatalı mail kaydı bulunamadı.İşlem Sonlandırılacaktır.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        ' Only members whose address field holds more than five characters are loaded and can be
        ' changed.
        Dim LcSql As String = "SELECT UyeID,  EMailAdres, OzelAlan15 FROM M_UyeKart Where len(EMailAdres)>5"
        Dt = oDb.DataAdapter(CommandType.Text, LcSql).Tables(0)

        If Dt.Rows.Count = 0 Then
            MsgBox("Uygun Üye Kaydı Bulunamadı.İşlem Sonlandırılacaktır.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        For i As Integer = 0 To DtHatali.Rows.Count - 1
            Application.DoEvents()
            LcMail = DtHatali.Rows(i)("HataliMailler")
            ' The bad address matches only a whole entry of the address field (entries parted by
            ' ; , or spaces), in any letter case, so it is also found in a field holding several
            ' addresses; every member holding it is changed, and OzelAlan15 is overwritten with the
            ' removed address.
            Dim LcDesen As String = "(?<![^;,\s])" & Regex.Escape(LcMail) & "(?![^;,\s])"
            ' The LIKE filter on the DataTable narrows rows quickly; the regex then keeps only
            ' rows where the address is a whole entry.
            For Each row As DataRow In Dt.Select("EMailAdres Like '%" & Replace(LcMail, "'", "''") & "%'").Where(Function(r) Regex.IsMatch(r("EMailAdres"), LcDesen, RegexOptions.IgnoreCase))
                row("EMailAdres") = Regex.Replace(row("EMailAdres"), LcDesen, "", RegexOptions.IgnoreCase)
                row("OzelAlan15") = LcMail
            Next
        Next

        ' Only UyeID, EMailAdres and OzelAlan15 are loaded and saved, so the save touches just
        ' these columns.
        oDb.Fc_Kaydet(Dt, DbHelperExt.RecMode.InsUp, "Select UyeID,  EMailAdres, OzelAlan15  from M_UyeKart Where UyeID=-1")

        MsgBox("Üye yönetim sistemi içerisinde üyeler üzerinde mail doğrulaması yapılmıştır. Lütfen hatalı mail alanından kontrol ediniz", MsgBoxStyle.Information, "Uyarı")

    End Sub
    ''' <summary>
    ''' Posts the account key to three list endpoints under My.Settings.MailApiAdresi and, for each
    ''' XML reply, adds a DtHatali row for every text node whose latest tag is "recipient", with a
    ''' reason for each list.
    ''' </summary>
    Private Sub PbHataListesiGetir()

        ' Clear drops old rows but keeps the columns added at load, so repeated clicks do not pile
        ' up rows.
        DtHatali.Clear()

        Dim wc As New WebClient()
        Dim values As New NameValueCollection()
        Dim LcCevap As String

        values.Add("username", GLCODE.GlApiKey)
        values.Add("api_key", GLCODE.GlApiKey)

        Dim responseInBytes As Byte()

        ''Karşılığı Olmayan Mailler
        responseInBytes = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/bounced?api_key=" & GLCODE.GlApiKey, values)

        ' The reply bytes are read as UTF-8 before XML parsing.
        LcCevap = Encoding.UTF8.GetString(responseInBytes)

        Dim xr As New XmlTextReader(New StringReader(LcCevap))
        xr.WhitespaceHandling = WhitespaceHandling.None
        ' Without a resolver, the reader does not fetch external entities or DTDs named in the
        ' reply.
        xr.XmlResolver = Nothing

        Dim LcOutElement As String = String.Empty

        While (xr.Read())

            Dim Dr As DataRow

            Select Case xr.NodeType

                Case XmlNodeType.Element
                    ' The current tag name is all the state the loop keeps; each text node is
                    ' judged by it.
                    LcOutElement = xr.Name
                    Exit Select

                Case XmlNodeType.Text
                    If LcOutElement = "recipient" Then
                        Dr = DtHatali.NewRow
                        Dr("HataliMailler") = xr.Value
                        Dr("HataSebebi") = "Karşılığı olmayan mail"
                        DtHatali.Rows.Add(Dr)
                    End If
                    Exit Select

                Case XmlNodeType.EndElement

                    ' Setting the name at a closing tag too means the name always follows the most
                    ' recent tag, opening or closing.
                    LcOutElement = xr.Name

                    Exit Select

            End Select

        End While

        xr.Close()


        ''Spam Mailler
        responseInBytes = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/complaint?api_key=" & GLCODE.GlApiKey, values)

        LcCevap = Encoding.UTF8.GetString(responseInBytes)

        Dim xr1 As New XmlTextReader(New StringReader(LcCevap))
        xr1.WhitespaceHandling = WhitespaceHandling.None
        xr1.XmlResolver = Nothing

        Dim LcElement As String = String.Empty

        While (xr1.Read())

            Dim Dr As DataRow

            Select Case xr1.NodeType

                Case XmlNodeType.Element
                    LcElement = xr1.Name
                    Exit Select

                Case XmlNodeType.Text

                    If LcElement = "recipient" Then
                        Dr = DtHatali.NewRow
                        Dr("HataliMailler") = xr1.Value
                        Dr("HataSebebi") = "Spam İşaretli Mail"
                        DtHatali.Rows.Add(Dr)
                    End If

                    Exit Select

                Case XmlNodeType.EndElement

                    LcElement = xr1.Name
                    Exit Select

            End Select

        End While

        xr1.Close()
        grdHataliMailList.DataSource = DtHatali

        ''Abonelik İptal Eden Mailler
        responseInBytes = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/unsubscribed?api_key=" & GLCODE.GlApiKey, values)

        LcCevap = Encoding.UTF8.GetString(responseInBytes)

        Dim xr2 As New XmlTextReader(New StringReader(LcCevap))
        xr2.WhitespaceHandling = WhitespaceHandling.None
        xr2.XmlResolver = Nothing

        Dim LcElement2 As String = String.Empty

        While (xr2.Read())

            Dim Dr As DataRow

            Select Case xr2.NodeType

                Case XmlNodeType.Element
                    LcElement2 = xr2.Name
                    Exit Select

                Case XmlNodeType.Text

                    If LcElement2 = "recipient" Then
                        Dr = DtHatali.NewRow
                        Dr("HataliMailler") = xr2.Value
                        Dr("HataSebebi") = "Abonelik İptal"
                        DtHatali.Rows.Add(Dr)
                    End If

                    Exit Select

                Case XmlNodeType.EndElement

                    LcElement2 = xr2.Name
                    Exit Select

            End Select

        End While

        xr2.Close()
        grdHataliMailList.DataSource = DtHatali

    End Sub

End Class
