' SMS groups and lists (the database part) and ready texts: FrmSMSGonder and FrmSmsListesi.
Public Class SmsGroupTests
    <Fact>
    Public Sub PastedNumbersAreCleanedIntoNewAndExistingGroupsListedWithCountsAndOneDeleted()
        ' OK answers the error from the refused save (d.Texts(0)), and Yes confirms the group
        ' deletion (d.Texts(1)).
        Using d As New Dialogs("OK", "Yes")
            SmsTests.Gateway(100)
            Dim frm = SmsTests.SmsForm({"Eski", "05001112233", "Ali"})
            frm.TabAnaKontrol.SelectedTabPage = frm.XtraTabPage4
            frm.txtEkleGrupAd.Text = "Yeni"
            ' Spaces, dashes and the trailing comma are stripped, so "0555 123-45 67" and
            ' "0555-123-4567" both become 05551234567 and are stored once, and "123" is not stored
            ' at all.
            frm.txtMailList.Text = "0555 123-45 67" & vbCrLf & "0532 111 22 33," & vbCrLf & "0555-123-4567" & vbCrLf & "123"
            frm.cmdMailKaydet.PerformClick()
            ' The second save goes into the existing group "Eski" rather than a new one named in
            ' txtEkleGrupAd.
            frm.txtEkleGrupCins.EditValue = 1
            frm.txtEkleMailGrup.EditValue = "Eski"
            frm.txtMailList.Text = "0544 000 11 22"
            ' A save the database refuses is shown and keeps the numbers for the next try.
            Araclar.DBHelper.S_CONNECTION = MainConn.Replace("MailSystem", "Bos")
            frm.cmdMailKaydet.PerformClick()
            Araclar.DBHelper.S_CONNECTION = MainConn
            Assert.Equal("0544 000 11 22", frm.txtMailList.Text)
            frm.cmdMailKaydet.PerformClick()
            Assert.Equal({"Eski|05001112233", "Eski|05440001122", "Yeni|05321112233", "Yeni|05551234567"}, Rows("SELECT GrupAd, CepTelefon FROM TblMail_SmsList WHERE ApiKey = @p0 ORDER BY 1, 2", GlApiKey))
            Dim v = frm.grdSmsGrupList
            ' Sayisi counts each group's numbers: Eski holds 05001112233 and 05440001122, and Yeni
            ' holds the two cleaned numbers, so each shows 2.
            Assert.Equal({"Eski 2", "Yeni 2"}, {v.GetRowCellValue(0, "GrupAd") & " " & v.GetRowCellValue(0, "Sayisi"), v.GetRowCellValue(1, "GrupAd") & " " & v.GetRowCellValue(1, "Sayisi")})
            ' Row 1 is Yeni, so deleting it leaves only Eski in the table and in the grid.
            Click(Cell(frm.grdSmsGrup, 1, "cmdGrupSil"))
            Assert.StartsWith("Yeni Grup kaydını", d.Texts(1))
            Assert.Equal({"Eski|2"}, Rows("SELECT GrupAd, COUNT(*) FROM TblMail_SmsList WHERE ApiKey = @p0 GROUP BY GrupAd", GlApiKey))
            Assert.Equal(1, v.RowCount)
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TabSeparatedColumnsAreImportedAndAWrongColumnCountIsRefused()
        Using d As New Dialogs()
            SmsTests.Gateway(100)
            Dim frm = SmsTests.SmsForm()
            frm.TabAnaKontrol.SelectedTabPage = frm.XtraTabPage4
            ' Double-clicking AdSoyad and then Grup picks them as the columns after the number, so
            ' each tab-separated line is read as number, name, group.
            For Each alan In {"AdSoyad", "Grup"}
                frm.ListSecim.SelectedItem = alan
                Raise(frm.ListSecim, "DoubleClick", EventArgs.Empty)
            Next
            frm.txtMailList.Text = "0555 111 22 33" & vbTab & "Ali" & vbTab & "G1" & vbCrLf & "05552223344" & vbTab & "Ayşe" & vbTab & "G2"
            frm.cmdAdresBilgiKontrol.PerformClick()
            frm.TabAnaKontrol.SelectedTabPage = frm.XtraTabPage4
            ' A line with two columns against three chosen fields gives the single message checked
            ' below, and none of it is saved.
            frm.txtMailList.Text = "05553334455" & vbTab & "Can"
            frm.cmdAdresBilgiKontrol.PerformClick()
            Assert.Equal({"G1|05551112233|Ali", "G2|05552223344|Ayşe"}, Rows("SELECT GrupAd, CepTelefon, AdSoyad FROM TblMail_SmsList WHERE ApiKey = @p0 ORDER BY 1", GlApiKey))
            Assert.StartsWith("Aktarılacak veri alan sütun adeti", d.Texts.Single())
            Assert.Equal(2, frm.grdSmsGrupList.RowCount)
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ListEditsAndDeletionsAreSavedOnClose()
        Using d As New Dialogs()
            SmsTests.Gateway(100)
            Dim frm = SmsTests.SmsForm({"Liste", "05001112233", "Ali"}, {"Liste", "05002223344", "Veli"})
            ' The handler runs on the list window the click below opens; the edit and the deletion
            ' reach the database only when that window closes.
            d.Step(Of FrmSmsListesi)(Sub(f)
                                         Cell(f.grdSmsListesi, 0, "AdSoyad").Value = "Ali Can"
                                         Click(Cell(f.grdSmsListesi, 1, "cmdSmsSil"))
                                         f.Close()
                                     End Sub)
            Click(Cell(frm.grdSmsGrup, 0, "cmdMailList"))
            Assert.Equal({"05001112233|Ali Can"}, Rows("SELECT CepTelefon, AdSoyad FROM TblMail_SmsList WHERE ApiKey = @p0", GlApiKey))
            ' The group grid is counted again after the list window closes: two numbers minus the
            ' deleted one.
            Assert.Equal("1", frm.grdSmsGrupList.GetRowCellValue(0, "Sayisi").ToString())
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ReadyTextIsSavedUnderASubjectAppliedAndDeleted()
        ' The answers are used in order: Cancel on the first subject prompt, OK on the message
        ' after it, "Toplantı" as the second click's subject, and Yes on the deletion.
        Using d As New Dialogs("Cancel", "OK", "Toplantı", "Yes")
            SmsTests.Gateway(100)
            Dim frm = SmsTests.SmsForm()
            frm.txtMesaj.Text = "Toplantı saat 15:00"
            frm.cmdHazirMesajEkle.PerformClick()
            Assert.Empty(Rows("SELECT * FROM TblMail_MailImza WHERE ApiKey = @p0", GlApiKey))
            frm.cmdHazirMesajEkle.PerformClick()
            ' Ready texts saved from the SMS form are stored with ApiTip 3.
            Assert.Equal({"3|Toplantı|Toplantı saat 15:00"}, Rows("SELECT ApiTip, ApiKonu, ApiIcerik FROM TblMail_MailImza WHERE ApiKey = @p0", GlApiKey))
            frm.txtMesaj.Text = ""
            Click(Cell(frm.grdApiImza, 0, "cmdApiImza"))
            Assert.Equal("Toplantı saat 15:00", frm.txtMesaj.Text)
            Click(Cell(frm.grdApiImza, 0, "cmdApiImzaSil"))
            Assert.Empty(Rows("SELECT * FROM TblMail_MailImza WHERE ApiKey = @p0", GlApiKey))
            Assert.Equal("Lütfen konu girişi yapınız.Mesajınız kaydedilmedi.", d.Texts(1))
            frm.Close()
        End Using
    End Sub
End Class
