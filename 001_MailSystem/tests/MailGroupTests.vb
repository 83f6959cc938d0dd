Imports DevExpress.XtraGrid.Views.Grid

' Mail groups (FrmMailGonder, FormMailEkle, FrmMailList) and the send pool.
Public Class MailGroupTests
    <Fact>
    Public Sub PastedAddressesFillNewAndExistingGroupsListedWithCountsAndOneDeleted()
        ' Answers in order: OK for the failed-save error, OK for each of the two group-selection
        ' warnings, and Yes for the group delete confirmation.
        Using d As New Dialogs("OK", "OK", "OK", "Yes")
            Login()
            Dim kept As String = Nothing
            Db("INSERT INTO TblMail_MailList (ApiKey, GrupAd, EMailAdres) VALUES (@p0, 'Eski', 'eski@firma.com')", GlApiKey)
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            frm.XtraTabControl1.SelectedTabPage = frm.XtraTabPage8
            ' FormMailEkle opens modally from cmdMailGrubuEkle, so everything done inside it is
            ' queued as a step before the click further down.
            d.Step(Of FormMailEkle)(Sub(f)
                                        f.txtEkleGrupAd.Text = "Yeni"
                                        ' The pasted text mixes comma, semicolon and line break
                                        ' separators and repeats one address. Only the two
                                        ' distinct well-formed addresses end up in the new group,
                                        ' as checked below.
                                        f.txtMailList.Text = "ali@firma.com, veli@firma.com;ali@firma.com" & vbCrLf & "gecersiz@adres ab"
                                        f.cmdMailKaydet.PerformClick()
                                        ' EditValue 1 switches to adding into an existing group,
                                        ' the one chosen in txtEkleMailGrup.
                                        f.txtEkleGrupCins.EditValue = 1
                                        f.txtEkleMailGrup.EditValue = "Eski"
                                        f.txtMailList.Text = "can@firma.com"
                                        f.cmdMailKaydet.PerformClick()
                                        ' A save the database refuses is shown and keeps the addresses.
                                        Araclar.DBHelper.S_CONNECTION = MainConn.Replace("MailSystem", "Bos")
                                        f.txtMailList.Text = "dur@firma.com"
                                        f.cmdMailKaydet.PerformClick()
                                        ' The main connection is restored right after the failing
                                        ' save, so the later steps and assertions use the real
                                        ' database again.
                                        Araclar.DBHelper.S_CONNECTION = MainConn
                                        kept = f.txtMailList.Text
                                        ' A new address sets "Aktif Grup" with no group: saved or imported, it is refused.
                                        f.cmdYeniAdres.PerformClick()
                                        f.txtMailList.Text = "yok@firma.com"
                                        ' This save and the import on the next line give the
                                        ' second and third texts: both are the group-selection
                                        ' warning.
                                        f.cmdMailKaydet.PerformClick()
                                        f.cmdAdresBilgiKontrol.PerformClick()
                                        f.Close()
                                    End Sub)
            frm.cmdMailGrubuEkle.PerformClick()
            ' Rows are ordered by group, then address. The existing group gained one address and
            ' the new group holds the two distinct pasted ones. The failed and refused addresses
            ' are absent.
            Assert.Equal({"Eski|can@firma.com", "Eski|eski@firma.com", "Yeni|ali@firma.com", "Yeni|veli@firma.com"}, Rows("SELECT GrupAd, EMailAdres FROM TblMail_MailList WHERE ApiKey = @p0 ORDER BY 1, 2", GlApiKey))
            Dim v = frm.grdMailGrupList
            ' The group grid lists each group with its address count, two apiece before the
            ' delete.
            Assert.Equal({"Eski 2", "Yeni 2"}, {v.GetRowCellValue(0, "GrupAd") & " " & v.GetRowCellValue(0, "Sayisi"), v.GetRowCellValue(1, "GrupAd") & " " & v.GetRowCellValue(1, "Sayisi")})
            ' Row 1 is the new group in the grid's order. The queued Yes confirms its delete, so
            ' only the existing group with its two addresses remains.
            Click(Cell(frm.grdMailGrup, 1, "cmdGrupSil"))
            Assert.Equal("dur@firma.com", kept)
            Assert.StartsWith("Hata oluştu : ", d.Texts(0))
            Assert.Equal({"Lütfen grup seçimi yapınız.", "Lütfen grup seçimi yapınız."}, d.Texts.Skip(1).Take(2))
            Assert.StartsWith("Yeni Grup kaydını", d.Texts(3))
            Assert.Equal({"Eski|2"}, Rows("SELECT GrupAd, COUNT(*) FROM TblMail_MailList WHERE ApiKey = @p0 GROUP BY GrupAd", GlApiKey))
            Assert.Equal(1, v.RowCount)
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TabSeparatedColumnsGoIntoTheChosenFieldsAndAWrongColumnCountIsRefused()
        Using d As New Dialogs()
            Login()
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            frm.XtraTabControl1.SelectedTabPage = frm.XtraTabPage8
            d.Step(Of FormMailEkle)(Sub(f)
                                        ' Each double-clicked field is added to the import
                                        ' columns, so the tab-separated columns after the address
                                        ' go into AdSoyad and then FirmaAd.
                                        For Each alan In {"AdSoyad", "Firma"}
                                            f.ListSecim.SelectedItem = alan
                                            Raise(f.ListSecim, "DoubleClick", EventArgs.Empty)
                                        Next
                                        f.txtEkleGrupAd.Text = "Ithal"
                                        ' Each line holds address, name and company separated by
                                        ' tabs, which matches the two chosen fields.
                                        f.txtMailList.Text = "a@firma.com" & vbTab & "Ali Can" & vbTab & "Firma A" & vbCrLf & "b@firma.com" & vbTab & "Beyza" & vbTab & "Firma B"
                                        f.cmdAdresBilgiKontrol.PerformClick()
                                        f.txtEkleGrupAd.Text = "Ithal"
                                        ' Two columns where three are expected is refused with the
                                        ' column-count message, the only text. Nothing from this
                                        ' line is saved.
                                        f.txtMailList.Text = "c@firma.com" & vbTab & "Cem"
                                        f.cmdAdresBilgiKontrol.PerformClick()
                                        f.Close()
                                    End Sub)
            frm.cmdMailGrubuEkle.PerformClick()
            Assert.Equal({"Ithal|a@firma.com|Ali Can|Firma A", "Ithal|b@firma.com|Beyza|Firma B"}, Rows("SELECT GrupAd, EMailAdres, AdSoyad, FirmaAd FROM TblMail_MailList WHERE ApiKey = @p0 ORDER BY 2", GlApiKey))
            Assert.StartsWith("Aktarılacak veri alan sütun adeti", d.Texts.Single())
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AGroupsListAddsEditsDeletesAndSavesOnClose()
        ' Answers are taken in the order the boxes appear; the third box is the empty-address
        ' warning checked below.
        Using d As New Dialogs("Yes", "Yes", "OK", "Yes")
            Login()
            Db("INSERT INTO TblMail_MailList (ApiKey, GrupAd, EMailAdres) VALUES (@p0, 'Liste', 'x1@firma.com'), (@p0, 'Liste', 'x2@firma.com')", GlApiKey)
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            frm.XtraTabControl1.SelectedTabPage = frm.XtraTabPage8
            d.Step(Of FrmMailList)(Sub(f)
                                       f.txtEmail.Text = "x3@firma.com"
                                       f.txtAdSoyad.Text = "Üç"
                                       ' ValidateChildren runs the controls' validation before the
                                       ' save, just as leaving the fields would.
                                       f.ValidateChildren()
                                       f.cmdKaydet.PerformClick()
                                       f.cmdKaydet.PerformClick()
                                       f.txtEmail.Text = "x4@firma.com"
                                       f.ValidateChildren()
                                       f.cmdKaydet.PerformClick()
                                       ' The first row's name is edited directly in the grid. The
                                       ' result below shows that the edit is stored once the form
                                       ' closes.
                                       Cell(f.grdMailListesi, 0, "AdSoyad").Value = "Bir"
                                       ' Deleting row 1 removes the second of the original
                                       ' addresses.
                                       Click(Cell(f.grdMailListesi, 1, "cmdMailSil"))
                                       f.Close()
                                   End Sub)
            Click(Cell(frm.grdMailGrup, 0, "cmdMailList"))
            Assert.Equal("Lütfen Email adresini Giriniz.", d.Texts(2))
            ' Ordered by address, the rows are: the edited first row, then the two added rows. The
            ' one added without a name has an empty AdSoyad.
            Assert.Equal({"x1@firma.com|Bir", "x3@firma.com|Üç", "x4@firma.com|"}, Rows("SELECT EMailAdres, AdSoyad FROM TblMail_MailList WHERE ApiKey = @p0 AND GrupAd = 'Liste' ORDER BY 1", GlApiKey))
            ' The count on the main form's group grid reads 3 after the list form closes.
            Assert.Equal("3", frm.grdMailGrupList.GetRowCellValue(0, "Sayisi").ToString())
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TickedGroupsFillThePoolNumberedFromOneEachClickAndThePoolClears()
        ' OK answers the no-selection warning; Yes answers the pool-clear confirmation.
        Using d As New Dialogs("OK", "Yes")
            Login()
            Db("INSERT INTO TblMail_MailList (ApiKey, GrupAd, EMailAdres) VALUES (@p0, 'A', 'a1@firma.com'), (@p0, 'A', 'a2@firma.com'), (@p0, 'B', 'b@firma.com'), (@p0, 'C', 'c@firma.com')", GlApiKey)
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            frm.XtraTabControl1.SelectedTabPage = frm.XtraTabPage8
            frm.cmdSeciliGruplarEkle.PerformClick()
            Assert.StartsWith("Lütfen mail göndermek istediğiniz grupları seçiniz.", d.Texts.Single())
            ' Rows 0 and 2 of the group grid are A and C, so B is left out of the pool.
            Cell(frm.grdMailGrup, 0, "Secim").Value = True
            Cell(frm.grdMailGrup, 2, "Secim").Value = True
            frm.cmdSeciliGruplarEkle.PerformClick()
            ' The second click adds the same groups again. Each click numbers its own rows from 1,
            ' so the pool holds 1..3 twice.
            frm.cmdSeciliGruplarEkle.PerformClick()
            Dim havuz = CType(frm.grdGonderiMail.MainView, GridView)
            Assert.Equal({"1 a1@firma.com", "2 a2@firma.com", "3 c@firma.com", "1 a1@firma.com", "2 a2@firma.com", "3 c@firma.com"},
                         Enumerable.Range(0, havuz.RowCount).Select(Function(i) havuz.GetRowCellValue(i, "KayitID") & " " & havuz.GetRowCellValue(i, "EMailAdres")))
            ' After the queued Yes, the pool grid is empty.
            frm.cmdHavuzTemizle.PerformClick()
            Assert.Equal(0, havuz.RowCount)
            frm.Close()
        End Using
    End Sub
End Class
