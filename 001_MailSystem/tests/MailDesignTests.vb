Imports DevExpress.XtraPrinting

' The mail editor, signatures and templates, help and print preview on FrmMailGonder.
Public Class MailDesignTests
    <Fact>
    Public Sub PlaceholderGoesInAtTheCaretAndHelpOpens()
        Using d As New Dialogs()
            Login()
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            frm.txtMailHTML.BodyHtml = "Sayın , merhaba"
            ' The caret is placed at offset 6, after "Sayın " and before the comma. The expected
            ' text shows the placeholder inserted with a space on each side, which is why there
            ' are two spaces before it.
            frm.txtMailHTML.Controls.OfType(Of TextBox)().Single().Select(6, 0)
            frm.cmdAdEkle.PerformClick()
            Assert.Equal("Sayın  {AdSoyad} , merhaba", frm.txtMailHTML.BodyHtml)
            Dim help As String = Nothing
            ' The step is queued before the help button is clicked, so it acts on the modal help
            ' form as that form opens: it reads the first control's text and closes the form.
            d.Step(Of FormMailHelpMe)(Sub(f)
                                          help = f.Controls(0).Text
                                          f.Close()
                                      End Sub)
            frm.tabMail.SelectedTabPage = frm.tabMailRapor
            frm.cmdBilgi.PerformClick()
            Assert.Contains("{OzelAlan1}", help)
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DesignIsSavedAsSignatureOrTemplateAndATooShortOneRefused()
        ' Answers are used in order: OK for the too-short warning, then Yes for each of the two
        ' save confirmations.
        Using d As New Dialogs("OK", "Yes", "Yes")
            Login()
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            frm.txtMailKonu.Text = "İmza"
            ' A body this short is refused with the warning checked below, and no row is written
            ' for it.
            frm.txtMailHTML.BodyHtml = "kısa"
            frm.cmdYeniImza.PerformClick()
            frm.txtMailHTML.BodyHtml = "<p>Saygılarımla</p>"
            frm.cmdYeniImza.PerformClick()
            frm.txtMailKonu.Text = "Kampanya"
            frm.txtMailHTML.BodyHtml = "<h1>Kampanya</h1>"
            frm.cmdYeniSablon.PerformClick()
            Assert.Equal("Lütfen imza için mail tasarımı üzerinde çalışmanızı yapınız", d.Texts(0))
            ' Rows joins each row's columns with "|". ORDER BY 1 sorts by ApiTip, so the signature
            ' (type 1) comes before the template (type 2).
            Assert.Equal({"1|İmza|<p>Saygılarımla</p>", "2|Kampanya|<h1>Kampanya</h1>"}, Rows("SELECT ApiTip, ApiKonu, ApiIcerik FROM TblMail_MailImza WHERE ApiKey = @p0 ORDER BY 1", GlApiKey))
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DesignListAppendsASignatureAppliesATemplateAndDeletesEach()
        ' One Yes for each of the two delete confirmations. Applying a signature or a template
        ' opens no box, which is why exactly two texts are expected.
        Using d As New Dialogs("Yes", "Yes")
            Login()
            Db("INSERT INTO TblMail_MailImza (ApiKey, ApiTip, ApiKonu, ApiIcerik) VALUES (@p0, 1, 'İmza', '<p>imza</p>'), (@p0, 2, 'Şablon', '<p>şablon</p>')", GlApiKey)
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            frm.txtMailHTML.BodyHtml = "Gövde"
            frm.cmdImzalar.PerformClick()
            Dim lst = Application.OpenForms.OfType(Of FormTasarimListesi)().Last()
            ' Applying a signature appends its HTML to the current body instead of replacing it.
            Click(Cell(lst.grdApiImza, 0, "cmdApiImza"))
            Assert.Equal("Gövde<p>imza</p>", frm.txtMailHTML.BodyHtml)
            ' Applying a template replaces both the body and the subject.
            Click(Cell(lst.grdApiTasarimlar, 0, "cmdApiTasarim"))
            Assert.Equal("<p>şablon</p> Şablon", frm.txtMailHTML.BodyHtml & " " & frm.txtMailKonu.Text)
            Click(Cell(lst.grdApiImza, 0, "cmdApiImzaSil"))
            Click(Cell(lst.grdApiTasarimlar, 0, "cmdApiTasarimSil"))
            ' After both delete clicks, no design rows remain for the key.
            Assert.Empty(Rows("SELECT ApiSira FROM TblMail_MailImza WHERE ApiKey = @p0", GlApiKey))
            Assert.Equal(2, d.Texts.Count)
            lst.Close()
            frm.Close()
        End Using
    End Sub

    ' The mail list, SMS list and sent-list print buttons all call GridRenkliYazdir; the mail list stands for them.
    <Fact>
    Public Sub PrintPreviewListsTheGridsRowsUnderTheReportTitle()
        Using d As New Dialogs()
            Login()
            Db("INSERT INTO TblMail_MailList (ApiKey, GrupAd, EMailAdres, AdSoyad) VALUES (@p0, 'Liste', 'x1@firma.com', 'Bir'), (@p0, 'Liste', 'x2@firma.com', 'İki')", GlApiKey)
            Dim frm = Menu(Of FrmMailGonder)("cmdTopluMail")
            Dim shown As String = Nothing
            ' FrmMailList opens modally from the grid button, so its actions run as a queued step.
            ' Its print button opens the preview, and the second queued step reads that preview.
            d.Step(Of FrmMailList)(Sub(f)
                                       f.cmdMailYazdir.PerformClick()
                                       f.Close()
                                   End Sub)
            d.Step(Of PrintPreviewFormEx)(Sub(p)
                                              Dim list = p.Controls.OfType(Of ListView)().Single()
                                              ' Joins the preview's labels (the report title), the
                                              ' first two column headers and the first two cells
                                              ' of every row, separated by " / ".
                                              shown = String.Join(" / ", p.Controls.OfType(Of Label)().Select(Function(l) l.Text).
                                                  Concat(list.Columns.Cast(Of ColumnHeader)().Take(2).Select(Function(c) c.Text)).
                                                  Concat(list.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(0).Text & " " & i.SubItems(1).Text)))
                                              p.Close()
                                          End Sub)
            ' This click opens FrmMailList, and the two queued steps then run one after the other.
            Click(Cell(frm.grdMailGrup, 0, "cmdMailList"))
            Assert.Equal("Mail Listesi / EMail / Ad Soyad / x1@firma.com Bir / x2@firma.com İki", shown)
            frm.Close()
        End Using
    End Sub
End Class
