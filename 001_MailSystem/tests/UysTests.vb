Imports System.Net
Imports DevExpress.XtraTab
Imports UysFiltreLib

' The membership database (UYS) as the program reaches it: through the account's encrypted
' connection string, with members of an association (SubeID) of the test's own.
Public Class UysTests
    ''' <summary>
    ''' A random association ID from 100000 to 999998 keeps each test's members apart from other
    ''' rows in the shared database. The upper bound of Random.Next is exclusive.
    ''' </summary>
    ReadOnly Sube As Integer = New Random().Next(100000, 999999)

    ' Logs in with an account whose UYS connection is stored encrypted with the program's key.
    Function UysLogin() As String
        Dim key = Login()
        ' The connection string is stored encrypted, and PbKullaniciYukle runs afterwards so the
        ' program reads the updated account row.
        Db("UPDATE TblMail_Kullanici SET UYSVeritabaniBaglanti = @p0, SubeID = @p1 WHERE ApiKey = @p2", PassX.XValvitorSifrele(UysConn, "YOUR_DECRYPTION_KEY"), Sube, key)
        DBConn.PbKullaniciYukle()
        Return key
    End Function

    Sub Member(ad As String, mail As String, Optional durum As Integer = 1, Optional kategori As String = Nothing)
        ' FirmaID takes the highest firm of the association. With no firm inserted, MAX gives
        ' NULL, as it does in the first test.
        Uys("INSERT INTO M_UyeKart (DernekID, Ad, Soyad, EMailAdres, UyeDurumID, Kategori, FirmaID) VALUES (@p0, @p1, 'Uye', @p2, @p3, @p4, (SELECT MAX(FirmaID) FROM M_FirmaKart WHERE DernekID = @p0))", Sube, ad, mail, durum, kategori)
    End Sub

    Function Mails() As String()
        ' Each member becomes "EMailAdres|OzelAlan15" in insertion order, and a NULL column turns
        ' into an empty string. The assertions use this to see bad addresses moved into
        ' OzelAlan15.
        Return Uys("SELECT EMailAdres, OzelAlan15 FROM M_UyeKart WHERE DernekID = @p0 ORDER BY UyeID", Sube).Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString() & "|" & r(1).ToString()).ToArray()
    End Function

    ' A mail sent through the mail API (it bounces from an address ending in .invalid); the
    ' recipients given as unsubscribe then unsubscribe from it.
    Sub Send(key As String, address As String, ParamArray unsubscribe As String())
        Api(key, "/mailer/send", "to", address, "subject", "s")
        ' Every address listed as unsubscribe requests the unsubscribe page once, after the send.
        For Each a In unsubscribe
            Call New WebClient().DownloadString(Web & "/stand-in/unsubscribe?to=" & a)
        Next
    End Sub

    Shared Sub Bar(form As Control, caption As String)
        For Each c As Control In form.Controls
            ' The search walks nested containers recursively and clicks the first item with the
            ' caption in each ToolStrip. If no item matches, the ?. operator makes it click
            ' nothing.
            If TypeOf c Is ToolStrip Then CType(c, ToolStrip).Items.Cast(Of ToolStripItem)().FirstOrDefault(Function(i) i.Text = caption)?.PerformClick() Else Bar(c, caption)
        Next
    End Sub

    Shared Sub Pick(d As Dialogs, button As String)
        ' In the member filter dialog, the step searches, selects every result, then presses the
        ' given button.
        d.Step(Of FrmFltUyeFiltre)(Sub(f)
                                       Bar(f, "Arabul")
                                       Ctl(Of Button)(f, "CmdTumunuSec").PerformClick()
                                       Ctl(Of Button)(f, button).PerformClick()
                                   End Sub)
    End Sub

    <Fact>
    Public Sub PickedMembersWithAnAddressGoIntoTheSendPoolAndCancelAddsNone()
        UysLogin()
        Member("Ayse", "ayse@uye.com")
        Member("Can", Nothing)
        Dim frm As New FrmMailGonder
        Using d As New Dialogs()
            frm.Show()
            ' The member list button is used only after this tab page is selected.
            Ctl(Of XtraTabControl)(frm, "XtraTabControl1").SelectedTabPage = Ctl(Of XtraTabPage)(frm, "XtraTabPage8")
            ' The first pick confirms and the second cancels. Only Ayse should reach the pool,
            ' because Can has no address and the cancelled pick adds nothing.
            Pick(d, "CmdTamam")
            Ctl(Of Button)(frm, "cmdUyeListesi").PerformClick()
            Pick(d, "CmdIptal")
            Ctl(Of Button)(frm, "cmdUyeListesi").PerformClick()
        End Using
        Dim pool = Rows(frm, "grdGonderiMail")
        Assert.Equal({"ayse@uye.com|Ayse Uye"}, pool.Rows.Cast(Of DataRow)().Select(Function(r) r("EMailAdres") & "|" & r("AdSoyad")))
    End Sub

    <Fact>
    Public Sub EachCategoryBecomesAMailGroupAndBadAddressesAreTakenOutOfTheMembers()
        Dim key = UysLogin()
        Dim grup = "Grup " & Sube, kod = "Z" & Sube
        ' A category group, an association and a firm are created so the mail list row can carry
        ' FirmaAd and OzelAlan1.
        Uys("INSERT INTO P_TreeGrup (TabloAd, DernekID, GrupKod, GrupAd, SiraId) VALUES ('UYE_KART', 1, @p0, @p1, 1)", kod, grup)
        Uys("INSERT INTO M_DernekTanim (DernekID, DernekAd) VALUES (@p0, 'Dernek')", Sube)
        Uys("INSERT INTO M_FirmaKart (DernekID, KartTipi, IsDeleted, FirmaAd) VALUES (@p0, 1, 0, 'Firma')", Sube)
        ' Only Aktif is active, has an address and carries the category code "A" & kod & ";".
        ' Pasif has status 2, Adressiz has no address, and Uzun and Buyuk have no category.
        Member("Uzun", "a.nomailbox." & Sube & "@uye.invalid")
        Member("Aktif", "aktif@uye.com;nomailbox." & Sube & "@uye.invalid", 1, "A" & kod & ";")
        Member("Pasif", "pasif@uye.com", 2, "A" & kod & ";")
        Member("Adressiz", Nothing, 1, "A" & kod & ";")
        Member("Buyuk", "NOMAILBOX." & Sube & "@UYE.INVALID")
        ' This old entry of the same group is absent from the later assertion, so building the
        ' groups replaces the group's earlier addresses.
        Db("INSERT INTO TblMail_MailList (ApiKey, GrupAd, EMailAdres) VALUES (@p0, @p1, 'eski@uye.com')", key, grup)
        Send(key, "nomailbox." & Sube & "@uye.invalid")
        Dim frm As New FrmUysEntegrasyon
        Using d As New Dialogs("Yes")
            frm.Show()
            Ctl(Of XtraTabControl)(frm, "TabUYS").SelectedTabPage = Ctl(Of XtraTabPage)(frm, "XtraTabPage1")
            Ctl(Of Button)(frm, "cmdUyeKategorileri").PerformClick()
            Assert.Contains(grup, Rows(frm, "GridControl1").Rows.Cast(Of DataRow)().Select(Function(r) r("GrupAd").ToString()))
            Ctl(Of Button)(frm, "cmdMailGruplariOlustur").PerformClick()
            Assert.Equal({"aktif@uye.com;nomailbox." & Sube & "@uye.invalid|Aktif Uye|Firma|Dernek"},
                         Db("SELECT * FROM TblMail_MailList WHERE ApiKey = @p0 AND GrupAd = @p1", key, grup).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r("EMailAdres"), r("AdSoyad"), r("FirmaAd"), r("OzelAlan1"))))
            Ctl(Of XtraTabControl)(frm, "TabUYS").SelectedTabPage = Ctl(Of XtraTabPage)(frm, "XtraTabPage2")
            Ctl(Of Button)(frm, "cmdHataliMailList").PerformClick()
        End Using
        ' The bounced address is taken out of Aktif and Buyuk and put into OzelAlan15, in lower
        ' case for Buyuk, so matching ignores case. Uzun keeps its address because it only
        ' contains the bounced one.
        Assert.Equal({"a.nomailbox." & Sube & "@uye.invalid|", "aktif@uye.com;|nomailbox." & Sube & "@uye.invalid", "pasif@uye.com|", "|", "|nomailbox." & Sube & "@uye.invalid"}, Mails())
    End Sub

    <Fact>
    Public Sub BadAddressesAreSavedToTheMembersOnlyAfterConfirmation()
        Dim key = UysLogin()
        Member("Sifir", "a.nomailbox." & Sube & "@uye.invalid")
        Member("Bir", "bir@uye.com;nomailbox." & Sube & "@uye.invalid")
        Member("Iki", "iki@uye.com;iptal" & Sube & "@uye.com")
        Member("Uc", "NOMAILBOX." & Sube & "@UYE.INVALID")
        Uys("UPDATE M_UyeKart SET ChEmail = 1 WHERE DernekID = @p0", Sube)
        ' Both addresses are sent in one mail, and the second one also unsubscribes, so it shows
        ' up later as bad.
        Send(key, "nomailbox." & Sube & "@uye.invalid;iptal" & Sube & "@uye.com", "iptal" & Sube & "@uye.com")
        Dim frm As New FormUYSHataliMailKontrol
        ' Answers are used in order. The first correction run leaves the members as they were, and
        ' only the second one saves.
        Using d As New Dialogs("Yes", "No", "Yes")
            frm.Show()
            Ctl(Of Button)(frm, "cmdHataliMailList").PerformClick()
            Ctl(Of Button)(frm, "cmdDuzeltmeIslemi").PerformClick()
            Assert.Equal({"a.nomailbox." & Sube & "@uye.invalid|", "bir@uye.com;nomailbox." & Sube & "@uye.invalid|", "iki@uye.com;iptal" & Sube & "@uye.com|", "NOMAILBOX." & Sube & "@UYE.INVALID|"}, Mails())
            Ctl(Of Button)(frm, "cmdDuzeltmeIslemi").PerformClick()
        End Using
        ' Each bad part moves to OzelAlan15 and the good part stays, keeping its trailing
        ' semicolon.
        Assert.Equal({"a.nomailbox." & Sube & "@uye.invalid|", "bir@uye.com;|nomailbox." & Sube & "@uye.invalid", "iki@uye.com;|iptal" & Sube & "@uye.com", "|nomailbox." & Sube & "@uye.invalid"}, Mails())
        ' Only a member left without an address stops getting mail.
        Assert.Equal({"1", "1", "1", "0"}, Uys("SELECT ChEmail FROM M_UyeKart WHERE DernekID = @p0 ORDER BY UyeID", Sube).Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()))
    End Sub

    <Fact>
    Public Sub WithoutAUysConnectionOrAnAccountTheBadListStillShowsAndNothingIsChanged()
        ' This account has no UYS connection stored.
        Dim key = Login()
        Send(key, "nomailbox." & Sube & "@uye.invalid")
        Using d As New Dialogs("OK", "Yes")
            Dim frm As New FormUYSHataliMailKontrol
            frm.Show()
            Ctl(Of Button)(frm, "cmdHataliMailList").PerformClick()
            Assert.Equal({"nomailbox." & Sube & "@uye.invalid"}, Rows(frm, "grdHataliMailList").Rows.Cast(Of DataRow)().Select(Function(r) r("HataliMailler")))
            ' With the account deleted, the correction run on the new form has no account to use.
            Db("DELETE FROM TblMail_Kullanici WHERE ApiKey = @p0", key)
            Dim frm2 As New FormUYSHataliMailKontrol
            frm2.Show()
            Ctl(Of Button)(frm2, "cmdDuzeltmeIslemi").PerformClick()
            Dim ent As New FrmUysEntegrasyon
            ent.Show()
            ' Without a connection the integration form disposes itself as soon as it is shown.
            Assert.True(ent.IsDisposed)
            ' Only the first seven characters of each message are compared, and the five messages
            ' must appear in this order.
            Assert.Equal({"UYS Ver", "UYS ile", "Tanımlı", "UYS Ver", "Tanımlı"}, d.Texts.Select(Function(t) t.Substring(0, 7)))
        End Using
    End Sub
End Class
