Partial Class FrmMailGonder
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMailGonder))
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim XYDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView4 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView5 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView6 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Me.cmdYeniSablon = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdYeniImza = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSeciliGruplarEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdUyeListesi = New DevExpress.XtraEditors.SimpleButton()
        Me.grdMailGrup = New DevExpress.XtraGrid.GridControl()
        Me.grdMailGrupList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdGrupSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chk_Secim = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdMailList = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.MailSeviye = New System.Windows.Forms.ImageList(Me.components)
        Me.Images = New System.Windows.Forms.ImageList(Me.components)
        Me.tabMail = New DevExpress.XtraTab.XtraTabControl()
        Me.tabMailGonder = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.cmdImzalar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMailHTML = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.cmdmailResimekle = New System.Windows.Forms.ToolStripButton()
        Me.cmdOzelAlan5 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOzelAlan4 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOzelAlan2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOzelAlan3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAdEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFirmaAdEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOzelAlan1 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.cmdMailGrubuEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdHavuzTemizle = New DevExpress.XtraEditors.SimpleButton()
        Me.grdGonderiMail = New DevExpress.XtraGrid.GridControl()
        Me.grdGonderiMailList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.grdDosyalar = New DevExpress.XtraGrid.GridControl()
        Me.grdDosyalarList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editfile = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdIptal = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.cmdDosyaEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOnay = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSendMail = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtApiGonderimAd = New DevExpress.XtraEditors.TextEdit()
        Me.txtMailKonu = New DevExpress.XtraEditors.TextEdit()
        Me.tabGonderilenMailler = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcelGonderilenExport = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGonderimListesi = New DevExpress.XtraEditors.SimpleButton()
        Me.grdGonderilmisListe = New DevExpress.XtraGrid.GridControl()
        Me.grdGonderilmisListeList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdMailGetir = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdGonderiKontrol = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MailImages = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.tabMailRapor = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdBilgi = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdUysHataliMailDuzelt = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressBarHatali = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdRedLine = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDetayliHataliMailList = New DevExpress.XtraGrid.GridControl()
        Me.grdDetayliHataliMailListDetay = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmd2SeviyeSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.cmdHataliMailYazdir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdHataliMailList = New DevExpress.XtraEditors.SimpleButton()
        Me.grdHataliMailList = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.KrBitTarih = New DevExpress.XtraEditors.DateEdit()
        Me.KrBasTarih = New DevExpress.XtraEditors.DateEdit()
        Me.cmdDetayliMailYazdir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGonderimDurum = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDetayliMailDurumlari = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.chartDurum = New DevExpress.XtraCharts.ChartControl()
        CType(Me.grdMailGrup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMailGrupList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdGrupSil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Secim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdMailList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMail.SuspendLayout()
        Me.tabMailGonder.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.txtMailHTML.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.grdGonderiMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGonderiMailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.grdDosyalar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDosyalarList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdIptal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApiGonderimAd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMailKonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGonderilenMailler.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.grdGonderilmisListe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGonderilmisListeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdMailGetir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdGonderiKontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailImages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMailRapor.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.ProgressBarHatali.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDetayliHataliMailList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDetayliHataliMailListDetay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmd2SeviyeSil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHataliMailList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.KrBitTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrBitTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrBasTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrBasTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDetayliMailDurumlari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.chartDurum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XYDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdYeniSablon
        '
        Me.cmdYeniSablon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdYeniSablon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdYeniSablon.Image = My.Resources.Resources.layout_design_icon
        Me.cmdYeniSablon.Location = New System.Drawing.Point(914, 520)
        Me.cmdYeniSablon.Name = "cmdYeniSablon"
        Me.cmdYeniSablon.Size = New System.Drawing.Size(146, 26)
        Me.cmdYeniSablon.TabIndex = 1
        Me.cmdYeniSablon.Text = "Tasarım Olarak Kaydet"
        '
        'cmdYeniImza
        '
        Me.cmdYeniImza.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdYeniImza.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdYeniImza.Image = My.Resources.Resources.text_signature_icon__1_
        Me.cmdYeniImza.Location = New System.Drawing.Point(762, 520)
        Me.cmdYeniImza.Name = "cmdYeniImza"
        Me.cmdYeniImza.Size = New System.Drawing.Size(146, 26)
        Me.cmdYeniImza.TabIndex = 1
        Me.cmdYeniImza.Text = "İmza Olarak Kaydet"
        '
        'cmdSeciliGruplarEkle
        '
        Me.cmdSeciliGruplarEkle.Image = My.Resources.Resources.mail_forward_all_icon
        Me.cmdSeciliGruplarEkle.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdSeciliGruplarEkle.Location = New System.Drawing.Point(182, 13)
        Me.cmdSeciliGruplarEkle.Name = "cmdSeciliGruplarEkle"
        Me.cmdSeciliGruplarEkle.Size = New System.Drawing.Size(212, 23)
        Me.cmdSeciliGruplarEkle.TabIndex = 4
        Me.cmdSeciliGruplarEkle.Text = "Seçili Grupları Gönderim Havuzuna Ekle"
        '
        'cmdUyeListesi
        '
        Me.cmdUyeListesi.Image = My.Resources.Resources.add_group
        Me.cmdUyeListesi.Location = New System.Drawing.Point(422, 9)
        Me.cmdUyeListesi.Name = "cmdUyeListesi"
        Me.cmdUyeListesi.Size = New System.Drawing.Size(159, 31)
        Me.cmdUyeListesi.TabIndex = 2
        Me.cmdUyeListesi.Text = "Üye Seçimi Yapınız"
        '
        'grdMailGrup
        '
        Me.grdMailGrup.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdMailGrup.Location = New System.Drawing.Point(3, 42)
        Me.grdMailGrup.MainView = Me.grdMailGrupList
        Me.grdMailGrup.Name = "grdMailGrup"
        Me.grdMailGrup.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chk_Secim, Me.cmdMailList, Me.cmdGrupSil})
        Me.grdMailGrup.Size = New System.Drawing.Size(391, 486)
        Me.grdMailGrup.TabIndex = 0
        Me.grdMailGrup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdMailGrupList})
        '
        'grdMailGrupList
        '
        Me.grdMailGrupList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn31, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn10})
        Me.grdMailGrupList.GridControl = Me.grdMailGrup
        Me.grdMailGrupList.Name = "grdMailGrupList"
        Me.grdMailGrupList.OptionsView.ShowAutoFilterRow = True
        Me.grdMailGrupList.OptionsView.ShowFooter = True
        Me.grdMailGrupList.OptionsView.ShowGroupPanel = False
        Me.grdMailGrupList.OptionsView.ShowIndicator = False
        Me.grdMailGrupList.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn6, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "?"
        Me.GridColumn31.ColumnEdit = Me.cmdGrupSil
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 4
        Me.GridColumn31.Width = 28
        '
        'cmdGrupSil
        '
        Me.cmdGrupSil.AutoHeight = False
        Me.cmdGrupSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.Sil_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cmdGrupSil.Name = "cmdGrupSil"
        Me.cmdGrupSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "v"
        Me.GridColumn5.ColumnEdit = Me.chk_Secim
        Me.GridColumn5.FieldName = "Secim"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 20
        '
        'chk_Secim
        '
        Me.chk_Secim.AutoHeight = False
        Me.chk_Secim.Caption = "Check"
        Me.chk_Secim.Name = "chk_Secim"
        Me.chk_Secim.ValueChecked = 1
        Me.chk_Secim.ValueUnchecked = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Grup Adı"
        Me.GridColumn6.FieldName = "GrupAd"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "GrupAd", "Grup Sayısı: {0} Adet")})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 229
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Mail Sayısı"
        Me.GridColumn7.FieldName = "Sayisi"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Sayisi", "Toplam Mail: {0}")})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 151
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = " "
        Me.GridColumn10.ColumnEdit = Me.cmdMailList
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 24
        '
        'cmdMailList
        '
        Me.cmdMailList.AutoHeight = False
        Me.cmdMailList.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("cmdMailList.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cmdMailList.Name = "cmdMailList"
        Me.cmdMailList.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'MailSeviye
        '
        Me.MailSeviye.ImageStream = CType(resources.GetObject("MailSeviye.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MailSeviye.TransparentColor = System.Drawing.Color.Transparent
        Me.MailSeviye.Images.SetKeyName(0, "1.png")
        Me.MailSeviye.Images.SetKeyName(1, "2.png")
        Me.MailSeviye.Images.SetKeyName(2, "3.png")
        Me.MailSeviye.Images.SetKeyName(3, "4.png")
        Me.MailSeviye.Images.SetKeyName(4, "5.png")
        '
        'Images
        '
        Me.Images.ImageStream = CType(resources.GetObject("Images.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Images.TransparentColor = System.Drawing.Color.Transparent
        Me.Images.Images.SetKeyName(0, "TeslimeHazir_16.png")
        Me.Images.Images.SetKeyName(1, "OluVeresiye_16.png")
        Me.Images.Images.SetKeyName(2, "inbox-20.png")
        '
        'tabMail
        '
        Me.tabMail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMail.Location = New System.Drawing.Point(0, 0)
        Me.tabMail.Name = "tabMail"
        Me.tabMail.SelectedTabPage = Me.tabMailGonder
        Me.tabMail.Size = New System.Drawing.Size(1248, 686)
        Me.tabMail.TabIndex = 1
        Me.tabMail.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabMailGonder, Me.tabGonderilenMailler, Me.tabMailRapor, Me.XtraTabPage3, Me.XtraTabPage6})
        '
        'tabMailGonder
        '
        Me.tabMailGonder.Controls.Add(Me.XtraTabControl1)
        Me.tabMailGonder.Controls.Add(Me.btnOnay)
        Me.tabMailGonder.Controls.Add(Me.cmdSendMail)
        Me.tabMailGonder.Controls.Add(Me.LabelControl2)
        Me.tabMailGonder.Controls.Add(Me.LabelControl1)
        Me.tabMailGonder.Controls.Add(Me.txtApiGonderimAd)
        Me.tabMailGonder.Controls.Add(Me.txtMailKonu)
        Me.tabMailGonder.Image = My.Resources.Resources.accounting_mail_icon
        Me.tabMailGonder.Name = "tabMailGonder"
        Me.tabMailGonder.Size = New System.Drawing.Size(1242, 647)
        Me.tabMailGonder.Text = "Mail Gönder :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 60)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage4
        Me.XtraTabControl1.Size = New System.Drawing.Size(1232, 590)
        Me.XtraTabControl1.TabIndex = 55
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage8, Me.XtraTabPage5})
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.cmdYeniSablon)
        Me.XtraTabPage4.Controls.Add(Me.cmdImzalar)
        Me.XtraTabPage4.Controls.Add(Me.cmdYeniImza)
        Me.XtraTabPage4.Controls.Add(Me.txtMailHTML)
        Me.XtraTabPage4.Controls.Add(Me.cmdOzelAlan5)
        Me.XtraTabPage4.Controls.Add(Me.cmdOzelAlan4)
        Me.XtraTabPage4.Controls.Add(Me.cmdOzelAlan2)
        Me.XtraTabPage4.Controls.Add(Me.cmdOzelAlan3)
        Me.XtraTabPage4.Controls.Add(Me.cmdAdEkle)
        Me.XtraTabPage4.Controls.Add(Me.cmdFirmaAdEkle)
        Me.XtraTabPage4.Controls.Add(Me.cmdOzelAlan1)
        Me.XtraTabPage4.Image = My.Resources.Resources.bubbles_24
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1226, 551)
        Me.XtraTabPage4.Text = " Mail İçeriği :  "
        '
        'cmdImzalar
        '
        Me.cmdImzalar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImzalar.Image = My.Resources.Resources.Misc_Applications_icon
        Me.cmdImzalar.Location = New System.Drawing.Point(1066, 520)
        Me.cmdImzalar.Name = "cmdImzalar"
        Me.cmdImzalar.Size = New System.Drawing.Size(155, 26)
        Me.cmdImzalar.TabIndex = 2
        Me.cmdImzalar.Text = "İmza ve Tasarım Listeniz"
        '
        'txtMailHTML
        '
        Me.txtMailHTML.AllowWebInEditorNavigationInPreview = False
        Me.txtMailHTML.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMailHTML.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtMailHTML.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtMailHTML.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMailHTML.BackgroundImagePath = ""
        Me.txtMailHTML.BaseUrl = ""
        Me.txtMailHTML.BodyColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMailHTML.BodyHtml = ""
        Me.txtMailHTML.BodyStyle = ""
        Me.txtMailHTML.Charset = "unicode"
        Me.txtMailHTML.DefaultForeColor = System.Drawing.Color.Black
        Me.txtMailHTML.DocumentCSSFilePath = ""
        Me.txtMailHTML.DocumentHtml = resources.GetString("txtMailHTML.DocumentHtml")
        Me.txtMailHTML.DocumentTitle = ""
        Me.txtMailHTML.EditorContextMenuStrip = Nothing
        Me.txtMailHTML.Location = New System.Drawing.Point(0, 0)
        Me.txtMailHTML.Name = "txtMailHTML"
        Me.txtMailHTML.Options.ConvertFileUrlsToLocalPaths = True
        Me.txtMailHTML.Options.FooterTagNavigatorFont = Nothing
        Me.txtMailHTML.Options.FooterTagNavigatorTextColor = System.Drawing.Color.Teal
        Me.txtMailHTML.Options.FTPSettingsForRemoteResources.Host = Nothing
        Me.txtMailHTML.Options.FTPSettingsForRemoteResources.Password = Nothing
        Me.txtMailHTML.Options.FTPSettingsForRemoteResources.RemoteFolderPath = Nothing
        Me.txtMailHTML.Options.FTPSettingsForRemoteResources.UrlOfTheRemoteFolderPath = Nothing
        Me.txtMailHTML.Options.FTPSettingsForRemoteResources.UserName = Nothing
        Me.txtMailHTML.Options.YouTubeVideoIFrameDefaultCSS = "border:1px;border-style:solid;border-color:gray;"
        Me.txtMailHTML.ScrollBarSetting = SpiceLogic.HtmlEditorControl.Domain.BOs.ScrollBarVisibility.BothScrollBarsVisible
        Me.txtMailHTML.Size = New System.Drawing.Size(1226, 516)
        Me.txtMailHTML.SpellCheckOptions.DictionaryFilePath = Nothing
        Me.txtMailHTML.SpellCheckOptions.SuggestionMode = SpiceLogic.HtmlEditorControl.FrameworkExtensions.SpellCheck.NetSpell.Spelling.SuggestionEnum.PhoneticNearMiss
        Me.txtMailHTML.SpellCheckOptions.WaitAlertMessage = "Searching next messpelled word..... (please wait)"
        Me.txtMailHTML.TabIndex = 0
        Me.txtMailHTML.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.txtMailHTML.Toolbar1.Name = "WinFormHtmlEditor_Toolbar1"
        Me.txtMailHTML.Toolbar1.Size = New System.Drawing.Size(1226, 29)
        Me.txtMailHTML.Toolbar1.TabIndex = 0
        '
        'txtMailHTML.Toolbar2
        '
        Me.txtMailHTML.Toolbar2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdmailResimekle})
        Me.txtMailHTML.Toolbar2.Location = New System.Drawing.Point(0, 29)
        Me.txtMailHTML.Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
        Me.txtMailHTML.Toolbar2.Size = New System.Drawing.Size(1226, 29)
        Me.txtMailHTML.Toolbar2.TabIndex = 0
        Me.txtMailHTML.ToolbarContextMenuStrip = Nothing
        Me.txtMailHTML.ToolbarFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtMailHTML.ToolbarFooter.Location = New System.Drawing.Point(0, 491)
        Me.txtMailHTML.ToolbarFooter.Name = "WinFormHtmlEditor_ToolbarFooter"
        Me.txtMailHTML.ToolbarFooter.Size = New System.Drawing.Size(1226, 25)
        Me.txtMailHTML.ToolbarFooter.TabIndex = 7
        Me.txtMailHTML.z__ignore = False
        '
        'cmdmailResimekle
        '
        Me.cmdmailResimekle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdmailResimekle.Image = My.Resources.Resources.Pictures_icon
        Me.cmdmailResimekle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdmailResimekle.Name = "cmdmailResimekle"
        Me.cmdmailResimekle.Size = New System.Drawing.Size(23, 26)
        Me.cmdmailResimekle.Text = "Resim Ekle"
        '
        'cmdOzelAlan5
        '
        Me.cmdOzelAlan5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOzelAlan5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan5.Image = My.Resources.Resources.Artı_16
        Me.cmdOzelAlan5.Location = New System.Drawing.Point(587, 523)
        Me.cmdOzelAlan5.Name = "cmdOzelAlan5"
        Me.cmdOzelAlan5.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan5.TabIndex = 0
        Me.cmdOzelAlan5.Text = "Özel Alan 5"
        '
        'cmdOzelAlan4
        '
        Me.cmdOzelAlan4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOzelAlan4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan4.Image = My.Resources.Resources.Artı_16
        Me.cmdOzelAlan4.Location = New System.Drawing.Point(494, 523)
        Me.cmdOzelAlan4.Name = "cmdOzelAlan4"
        Me.cmdOzelAlan4.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan4.TabIndex = 0
        Me.cmdOzelAlan4.Text = "Özel Alan 4"
        '
        'cmdOzelAlan2
        '
        Me.cmdOzelAlan2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOzelAlan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan2.Image = My.Resources.Resources.Artı_16
        Me.cmdOzelAlan2.Location = New System.Drawing.Point(308, 523)
        Me.cmdOzelAlan2.Name = "cmdOzelAlan2"
        Me.cmdOzelAlan2.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan2.TabIndex = 0
        Me.cmdOzelAlan2.Text = "Özel Alan 2"
        '
        'cmdOzelAlan3
        '
        Me.cmdOzelAlan3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOzelAlan3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan3.Image = My.Resources.Resources.Artı_16
        Me.cmdOzelAlan3.Location = New System.Drawing.Point(401, 523)
        Me.cmdOzelAlan3.Name = "cmdOzelAlan3"
        Me.cmdOzelAlan3.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan3.TabIndex = 0
        Me.cmdOzelAlan3.Text = "Özel Alan 3"
        '
        'cmdAdEkle
        '
        Me.cmdAdEkle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAdEkle.Image = My.Resources.Resources.Artı_16
        Me.cmdAdEkle.Location = New System.Drawing.Point(5, 523)
        Me.cmdAdEkle.Name = "cmdAdEkle"
        Me.cmdAdEkle.Size = New System.Drawing.Size(100, 23)
        Me.cmdAdEkle.TabIndex = 0
        Me.cmdAdEkle.Text = "Ad Soyad"
        '
        'cmdFirmaAdEkle
        '
        Me.cmdFirmaAdEkle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdFirmaAdEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFirmaAdEkle.Image = My.Resources.Resources.Artı_16
        Me.cmdFirmaAdEkle.Location = New System.Drawing.Point(109, 523)
        Me.cmdFirmaAdEkle.Name = "cmdFirmaAdEkle"
        Me.cmdFirmaAdEkle.Size = New System.Drawing.Size(100, 23)
        Me.cmdFirmaAdEkle.TabIndex = 0
        Me.cmdFirmaAdEkle.Text = "Firma Adı"
        '
        'cmdOzelAlan1
        '
        Me.cmdOzelAlan1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOzelAlan1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan1.Image = My.Resources.Resources.Artı_16
        Me.cmdOzelAlan1.Location = New System.Drawing.Point(215, 523)
        Me.cmdOzelAlan1.Name = "cmdOzelAlan1"
        Me.cmdOzelAlan1.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan1.TabIndex = 0
        Me.cmdOzelAlan1.Text = "Özel Alan 1"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.cmdMailGrubuEkle)
        Me.XtraTabPage8.Controls.Add(Me.cmdSeciliGruplarEkle)
        Me.XtraTabPage8.Controls.Add(Me.cmdHavuzTemizle)
        Me.XtraTabPage8.Controls.Add(Me.grdMailGrup)
        Me.XtraTabPage8.Controls.Add(Me.cmdUyeListesi)
        Me.XtraTabPage8.Controls.Add(Me.grdGonderiMail)
        Me.XtraTabPage8.Image = My.Resources.Resources.accounting_mail_icon
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(1226, 551)
        Me.XtraTabPage8.Text = "Mail Seçimi : "
        '
        'cmdMailGrubuEkle
        '
        Me.cmdMailGrubuEkle.Image = My.Resources.Resources.TumunuSec_16
        Me.cmdMailGrubuEkle.Location = New System.Drawing.Point(5, 13)
        Me.cmdMailGrubuEkle.Name = "cmdMailGrubuEkle"
        Me.cmdMailGrubuEkle.Size = New System.Drawing.Size(134, 23)
        Me.cmdMailGrubuEkle.TabIndex = 6
        Me.cmdMailGrubuEkle.Text = "Yeni Mail Grubu Ekle"
        '
        'cmdHavuzTemizle
        '
        Me.cmdHavuzTemizle.Image = My.Resources.Resources.DeleteRed24
        Me.cmdHavuzTemizle.Location = New System.Drawing.Point(965, 9)
        Me.cmdHavuzTemizle.Name = "cmdHavuzTemizle"
        Me.cmdHavuzTemizle.Size = New System.Drawing.Size(183, 31)
        Me.cmdHavuzTemizle.TabIndex = 5
        Me.cmdHavuzTemizle.Text = "Mail Gönderim Havuzu Temizle"
        '
        'grdGonderiMail
        '
        Me.grdGonderiMail.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdGonderiMail.Location = New System.Drawing.Point(422, 42)
        Me.grdGonderiMail.MainView = Me.grdGonderiMailList
        Me.grdGonderiMail.Name = "grdGonderiMail"
        Me.grdGonderiMail.Size = New System.Drawing.Size(726, 486)
        Me.grdGonderiMail.TabIndex = 3
        Me.grdGonderiMail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdGonderiMailList})
        '
        'grdGonderiMailList
        '
        Me.grdGonderiMailList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75})
        Me.grdGonderiMailList.GridControl = Me.grdGonderiMail
        Me.grdGonderiMailList.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "EMailAdres", Me.GridColumn67, "")})
        Me.grdGonderiMailList.Name = "grdGonderiMailList"
        Me.grdGonderiMailList.NewItemRowText = "Yeni Kayıt"
        Me.grdGonderiMailList.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdGonderiMailList.OptionsView.ShowGroupPanel = False
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "GrupAd"
        Me.GridColumn66.FieldName = "GrupAd"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 3
        Me.GridColumn66.Width = 74
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "EMail"
        Me.GridColumn67.FieldName = "EMailAdres"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 0
        Me.GridColumn67.Width = 166
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Ad Soyad"
        Me.GridColumn68.FieldName = "AdSoyad"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 1
        Me.GridColumn68.Width = 113
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Firma Adı"
        Me.GridColumn69.FieldName = "FirmaAd"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 2
        Me.GridColumn69.Width = 95
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "OzelAlan1"
        Me.GridColumn70.FieldName = "OzelAlan1"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 4
        Me.GridColumn70.Width = 101
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "OzelAlan2"
        Me.GridColumn71.FieldName = "OzelAlan2"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 5
        Me.GridColumn71.Width = 79
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "OzelAlan3"
        Me.GridColumn72.FieldName = "OzelAlan3"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 6
        Me.GridColumn72.Width = 76
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "OzelAlan4"
        Me.GridColumn73.FieldName = "OzelAlan4"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 7
        Me.GridColumn73.Width = 68
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "OzelAlan5"
        Me.GridColumn74.FieldName = "OzelAlan5"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 8
        Me.GridColumn74.Width = 91
        '
        'GridColumn75
        '
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 9
        Me.GridColumn75.Width = 52
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.grdDosyalar)
        Me.XtraTabPage5.Controls.Add(Me.ProgressBarControl1)
        Me.XtraTabPage5.Controls.Add(Me.cmdDosyaEkle)
        Me.XtraTabPage5.Image = My.Resources.Resources.open_file_icon
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1226, 551)
        Me.XtraTabPage5.Text = " Dosya Ekle :  "
        '
        'grdDosyalar
        '
        Me.grdDosyalar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDosyalar.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdDosyalar.Location = New System.Drawing.Point(5, 3)
        Me.grdDosyalar.MainView = Me.grdDosyalarList
        Me.grdDosyalar.Name = "grdDosyalar"
        Me.grdDosyalar.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdIptal, Me.editfile})
        Me.grdDosyalar.Size = New System.Drawing.Size(1143, 460)
        Me.grdDosyalar.TabIndex = 48
        Me.grdDosyalar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdDosyalarList})
        '
        'grdDosyalarList
        '
        Me.grdDosyalarList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn8, Me.GridColumn3, Me.GridColumn4, Me.GridColumn9, Me.GridColumn53})
        Me.grdDosyalarList.GridControl = Me.grdDosyalar
        Me.grdDosyalarList.Name = "grdDosyalarList"
        Me.grdDosyalarList.OptionsView.ShowFooter = True
        Me.grdDosyalarList.OptionsView.ShowGroupPanel = False
        Me.grdDosyalarList.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "!"
        Me.GridColumn1.ColumnEdit = Me.editfile
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 30
        '
        'editfile
        '
        Me.editfile.AutoHeight = False
        Me.editfile.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.document_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.editfile.Name = "editfile"
        Me.editfile.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Dosya Yolu :"
        Me.GridColumn2.FieldName = "Dosyalar"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Dosyalar", "Dosya Sayısı : {0} .Adet Dosya Seçtiniz.")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 345
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Dosya Adı"
        Me.GridColumn8.FieldName = "DosyaAd"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Width = 148
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.Caption = "Boyut :"
        Me.GridColumn3.DisplayFormat.FormatString = "n0"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "Boyut"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Boyut", "Toplam : {0} KB")})
        Me.GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 70
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "!"
        Me.GridColumn4.ColumnEdit = Me.cmdIptal
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 30
        '
        'cmdIptal
        '
        Me.cmdIptal.AutoHeight = False
        Me.cmdIptal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("cmdIptal.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cmdIptal.Name = "cmdIptal"
        Me.cmdIptal.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Ftp"
        Me.GridColumn9.FieldName = "Ftp"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "LinkYolu"
        Me.GridColumn53.FieldName = "LinkYolu"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 5
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl1.Location = New System.Drawing.Point(193, 469)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Properties.StartColor = System.Drawing.Color.Red
        Me.ProgressBarControl1.Size = New System.Drawing.Size(955, 55)
        Me.ProgressBarControl1.TabIndex = 54
        Me.ProgressBarControl1.Visible = False
        '
        'cmdDosyaEkle
        '
        Me.cmdDosyaEkle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDosyaEkle.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cmdDosyaEkle.Appearance.Options.UseFont = True
        Me.cmdDosyaEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDosyaEkle.Image = My.Resources.Resources.Folder_add_icon
        Me.cmdDosyaEkle.Location = New System.Drawing.Point(5, 469)
        Me.cmdDosyaEkle.Name = "cmdDosyaEkle"
        Me.cmdDosyaEkle.Size = New System.Drawing.Size(166, 55)
        Me.cmdDosyaEkle.TabIndex = 45
        Me.cmdDosyaEkle.Text = "Dosya Ekle"
        '
        'btnOnay
        '
        Me.btnOnay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOnay.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.btnOnay.Appearance.Options.UseFont = True
        Me.btnOnay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOnay.Image = My.Resources.Resources.profile_check_icon
        Me.btnOnay.Location = New System.Drawing.Point(965, 3)
        Me.btnOnay.Name = "btnOnay"
        Me.btnOnay.Size = New System.Drawing.Size(74, 23)
        Me.btnOnay.TabIndex = 49
        Me.btnOnay.Text = "ONAY"
        '
        'cmdSendMail
        '
        Me.cmdSendMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSendMail.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdSendMail.Appearance.Options.UseFont = True
        Me.cmdSendMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSendMail.Image = My.Resources.Resources.inbox_48
        Me.cmdSendMail.Location = New System.Drawing.Point(1072, 7)
        Me.cmdSendMail.Name = "cmdSendMail"
        Me.cmdSendMail.Size = New System.Drawing.Size(160, 47)
        Me.cmdSendMail.TabIndex = 49
        Me.cmdSendMail.Text = "MAİL GÖNDER"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 10.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(626, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Mail Gözüken Ad :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 10.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Mail Konusu :"
        '
        'txtApiGonderimAd
        '
        Me.txtApiGonderimAd.Location = New System.Drawing.Point(626, 28)
        Me.txtApiGonderimAd.Name = "txtApiGonderimAd"
        Me.txtApiGonderimAd.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.txtApiGonderimAd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtApiGonderimAd.Properties.Appearance.Options.UseBackColor = True
        Me.txtApiGonderimAd.Properties.Appearance.Options.UseFont = True
        Me.txtApiGonderimAd.Size = New System.Drawing.Size(413, 26)
        Me.txtApiGonderimAd.TabIndex = 1
        '
        'txtMailKonu
        '
        Me.txtMailKonu.Location = New System.Drawing.Point(5, 27)
        Me.txtMailKonu.Name = "txtMailKonu"
        Me.txtMailKonu.Properties.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.txtMailKonu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtMailKonu.Properties.Appearance.Options.UseBackColor = True
        Me.txtMailKonu.Properties.Appearance.Options.UseFont = True
        Me.txtMailKonu.Size = New System.Drawing.Size(599, 26)
        Me.txtMailKonu.TabIndex = 1
        '
        'tabGonderilenMailler
        '
        Me.tabGonderilenMailler.Controls.Add(Me.GroupControl8)
        Me.tabGonderilenMailler.Image = My.Resources.Resources.SEO_icon
        Me.tabGonderilenMailler.Name = "tabGonderilenMailler"
        Me.tabGonderilenMailler.Size = New System.Drawing.Size(1242, 647)
        Me.tabGonderilenMailler.Text = "Gönderilen Mail Bilgisi :"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.GroupControl8.AppearanceCaption.Image = CType(resources.GetObject("GroupControl8.AppearanceCaption.Image"), System.Drawing.Image)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseImage = True
        Me.GroupControl8.Controls.Add(Me.cmdExcelGonderilenExport)
        Me.GroupControl8.Controls.Add(Me.cmdGonderimListesi)
        Me.GroupControl8.Controls.Add(Me.grdGonderilmisListe)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(1242, 647)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Mail Durum Raporları :"
        '
        'cmdExcelGonderilenExport
        '
        Me.cmdExcelGonderilenExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExcelGonderilenExport.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdExcelGonderilenExport.Appearance.Options.UseFont = True
        Me.cmdExcelGonderilenExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdExcelGonderilenExport.Image = My.Resources.Resources.search_24
        Me.cmdExcelGonderilenExport.Location = New System.Drawing.Point(1127, 0)
        Me.cmdExcelGonderilenExport.Name = "cmdExcelGonderilenExport"
        Me.cmdExcelGonderilenExport.Size = New System.Drawing.Size(113, 27)
        Me.cmdExcelGonderilenExport.TabIndex = 1
        Me.cmdExcelGonderilenExport.Text = "Yazdır/Excel"
        '
        'cmdGonderimListesi
        '
        Me.cmdGonderimListesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGonderimListesi.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdGonderimListesi.Appearance.Options.UseFont = True
        Me.cmdGonderimListesi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGonderimListesi.Image = My.Resources.Resources.retweet_24
        Me.cmdGonderimListesi.Location = New System.Drawing.Point(1008, 0)
        Me.cmdGonderimListesi.Name = "cmdGonderimListesi"
        Me.cmdGonderimListesi.Size = New System.Drawing.Size(113, 27)
        Me.cmdGonderimListesi.TabIndex = 1
        Me.cmdGonderimListesi.Text = "Listeyi Yenile"
        '
        'grdGonderilmisListe
        '
        Me.grdGonderilmisListe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdGonderilmisListe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdGonderilmisListe.Location = New System.Drawing.Point(2, 29)
        Me.grdGonderilmisListe.MainView = Me.grdGonderilmisListeList
        Me.grdGonderilmisListe.Name = "grdGonderilmisListe"
        Me.grdGonderilmisListe.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdGonderiKontrol, Me.MailImages, Me.cmdMailGetir})
        Me.grdGonderilmisListe.Size = New System.Drawing.Size(1238, 616)
        Me.grdGonderilmisListe.TabIndex = 0
        Me.grdGonderilmisListe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdGonderilmisListeList})
        '
        'grdGonderilmisListeList
        '
        Me.grdGonderilmisListeList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn32})
        Me.grdGonderilmisListeList.GridControl = Me.grdGonderilmisListe
        Me.grdGonderilmisListeList.Name = "grdGonderilmisListeList"
        Me.grdGonderilmisListeList.OptionsBehavior.ReadOnly = True
        Me.grdGonderilmisListeList.OptionsView.ShowFooter = True
        Me.grdGonderilmisListeList.OptionsView.ShowGroupPanel = False
        Me.grdGonderilmisListeList.OptionsView.ShowIndicator = False
        Me.grdGonderilmisListeList.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn12, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "!"
        Me.GridColumn11.ColumnEdit = Me.cmdMailGetir
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 26
        '
        'cmdMailGetir
        '
        Me.cmdMailGetir.AutoHeight = False
        Me.cmdMailGetir.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.Goz_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.cmdMailGetir.Name = "cmdMailGetir"
        Me.cmdMailGetir.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "TARİH"
        Me.GridColumn12.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.FieldName = "Tarih"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 98
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "KONU"
        Me.GridColumn13.FieldName = "Konu"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 329
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "X"
        Me.GridColumn14.FieldName = "DurumKod"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Width = 24
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Durum"
        Me.GridColumn15.FieldName = "Durum"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        Me.GridColumn15.Width = 64
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Gonderilen"
        Me.GridColumn16.FieldName = "Gonderilen"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        Me.GridColumn16.Width = 68
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Beklemede"
        Me.GridColumn17.FieldName = "Beklemede"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 63
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Teslim"
        Me.GridColumn18.FieldName = "Teslim"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 6
        Me.GridColumn18.Width = 51
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Problemli"
        Me.GridColumn19.FieldName = "Hatali"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 7
        Me.GridColumn19.Width = 55
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Açılan"
        Me.GridColumn20.FieldName = "Acilan"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 8
        Me.GridColumn20.Width = 52
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Link"
        Me.GridColumn21.FieldName = "LinkTiklanan"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 9
        Me.GridColumn21.Width = 50
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "!"
        Me.GridColumn22.ColumnEdit = Me.cmdGonderiKontrol
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 10
        Me.GridColumn22.Width = 49
        '
        'cmdGonderiKontrol
        '
        Me.cmdGonderiKontrol.AutoHeight = False
        Me.cmdGonderiKontrol.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("cmdGonderiKontrol.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.cmdGonderiKontrol.Name = "cmdGonderiKontrol"
        Me.cmdGonderiKontrol.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "KayitID"
        Me.GridColumn23.FieldName = "KayitID"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "BodyText"
        Me.GridColumn32.FieldName = "BodyText"
        Me.GridColumn32.Name = "GridColumn32"
        '
        'MailImages
        '
        Me.MailImages.AutoHeight = False
        Me.MailImages.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MailImages.Images = Me.Images
        Me.MailImages.Name = "MailImages"
        '
        'tabMailRapor
        '
        Me.tabMailRapor.Controls.Add(Me.GroupControl9)
        Me.tabMailRapor.Image = My.Resources.Resources.Email_Delete_icon
        Me.tabMailRapor.Name = "tabMailRapor"
        Me.tabMailRapor.Size = New System.Drawing.Size(1242, 647)
        Me.tabMailRapor.Text = "Hatalı Mail Listesi :"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.Controls.Add(Me.cmdBilgi)
        Me.GroupControl9.Controls.Add(Me.cmdUysHataliMailDuzelt)
        Me.GroupControl9.Controls.Add(Me.ProgressBarHatali)
        Me.GroupControl9.Controls.Add(Me.LabelControl21)
        Me.GroupControl9.Controls.Add(Me.LabelControl20)
        Me.GroupControl9.Controls.Add(Me.cmdRedLine)
        Me.GroupControl9.Controls.Add(Me.grdDetayliHataliMailList)
        Me.GroupControl9.Controls.Add(Me.cmdHataliMailYazdir)
        Me.GroupControl9.Controls.Add(Me.cmdHataliMailList)
        Me.GroupControl9.Controls.Add(Me.grdHataliMailList)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(1242, 647)
        Me.GroupControl9.TabIndex = 0
        Me.GroupControl9.Text = "Hatalı Mail Listesi"
        '
        'cmdBilgi
        '
        Me.cmdBilgi.Image = My.Resources.Resources.bubbles_24
        Me.cmdBilgi.Location = New System.Drawing.Point(398, 37)
        Me.cmdBilgi.Name = "cmdBilgi"
        Me.cmdBilgi.Size = New System.Drawing.Size(112, 42)
        Me.cmdBilgi.TabIndex = 10
        Me.cmdBilgi.Text = "Bilgi Edinme ?"
        '
        'cmdUysHataliMailDuzelt
        '
        Me.cmdUysHataliMailDuzelt.Image = My.Resources.Resources.Mail_send_receive_icon_32
        Me.cmdUysHataliMailDuzelt.Location = New System.Drawing.Point(858, 37)
        Me.cmdUysHataliMailDuzelt.Name = "cmdUysHataliMailDuzelt"
        Me.cmdUysHataliMailDuzelt.Size = New System.Drawing.Size(301, 42)
        Me.cmdUysHataliMailDuzelt.TabIndex = 9
        Me.cmdUysHataliMailDuzelt.Text = "UYS Programı İçerisinde Hatalı Mailleri Ayıkla"
        '
        'ProgressBarHatali
        '
        Me.ProgressBarHatali.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarHatali.Location = New System.Drawing.Point(584, 623)
        Me.ProgressBarHatali.Name = "ProgressBarHatali"
        Me.ProgressBarHatali.Size = New System.Drawing.Size(650, 18)
        Me.ProgressBarHatali.TabIndex = 8
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(584, 94)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(475, 26)
        Me.LabelControl21.TabIndex = 7
        Me.LabelControl21.Text = "2.Seviye Hata Listesi : Bir sonraki mail gönderimlerinde yer almaz." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "Mail 1.Seviye hata listesinde yok ise , tekrar mail gönderilebilir durumuna listeden silerek alabilirsiniz."
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(6, 104)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(308, 13)
        Me.LabelControl20.TabIndex = 7
        Me.LabelControl20.Text = "1.Seviye Hata Listesi : Bir sonraki mail gönderimlerinde yer almaz"
        '
        'cmdRedLine
        '
        Me.cmdRedLine.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdRedLine.Appearance.Options.UseFont = True
        Me.cmdRedLine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdRedLine.Image = My.Resources.Resources.Email_Delete_icon
        Me.cmdRedLine.Location = New System.Drawing.Point(584, 37)
        Me.cmdRedLine.Name = "cmdRedLine"
        Me.cmdRedLine.Size = New System.Drawing.Size(173, 42)
        Me.cmdRedLine.TabIndex = 6
        Me.cmdRedLine.Text = "2. Seviye Hatalı" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mail Listeni Oluştur"
        '
        'grdDetayliHataliMailList
        '
        Me.grdDetayliHataliMailList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdDetayliHataliMailList.Location = New System.Drawing.Point(584, 126)
        Me.grdDetayliHataliMailList.MainView = Me.grdDetayliHataliMailListDetay
        Me.grdDetayliHataliMailList.Name = "grdDetayliHataliMailList"
        Me.grdDetayliHataliMailList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmd2SeviyeSil})
        Me.grdDetayliHataliMailList.Size = New System.Drawing.Size(580, 492)
        Me.grdDetayliHataliMailList.TabIndex = 5
        Me.grdDetayliHataliMailList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdDetayliHataliMailListDetay})
        '
        'grdDetayliHataliMailListDetay
        '
        Me.grdDetayliHataliMailListDetay.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn52, Me.GridColumn50, Me.GridColumn51})
        Me.grdDetayliHataliMailListDetay.GridControl = Me.grdDetayliHataliMailList
        Me.grdDetayliHataliMailListDetay.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "BouncedMail", Nothing, "({0} adet)")})
        Me.grdDetayliHataliMailListDetay.Name = "grdDetayliHataliMailListDetay"
        Me.grdDetayliHataliMailListDetay.OptionsFind.AlwaysVisible = True
        Me.grdDetayliHataliMailListDetay.OptionsView.ShowFooter = True
        Me.grdDetayliHataliMailListDetay.OptionsView.ShowIndicator = False
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "GridColumn47"
        Me.GridColumn47.FieldName = "ApiKey"
        Me.GridColumn47.Name = "GridColumn47"
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "GridColumn48"
        Me.GridColumn48.FieldName = "MailDurumID"
        Me.GridColumn48.Name = "GridColumn48"
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Hatalı Mail"
        Me.GridColumn49.FieldName = "BouncedMail"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "MailDurumID", "Hatalı Mail Adeti : {0}")})
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 0
        Me.GridColumn49.Width = 208
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Domain"
        Me.GridColumn52.FieldName = "BouncedDomain"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 1
        Me.GridColumn52.Width = 137
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Hata Mesajı"
        Me.GridColumn50.FieldName = "BouncedDurum"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 2
        Me.GridColumn50.Width = 156
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "!"
        Me.GridColumn51.ColumnEdit = Me.cmd2SeviyeSil
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 3
        Me.GridColumn51.Width = 26
        '
        'cmd2SeviyeSil
        '
        Me.cmd2SeviyeSil.AutoHeight = False
        Me.cmd2SeviyeSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.Sil_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
        Me.cmd2SeviyeSil.Name = "cmd2SeviyeSil"
        Me.cmd2SeviyeSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'cmdHataliMailYazdir
        '
        Me.cmdHataliMailYazdir.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdHataliMailYazdir.Appearance.Options.UseFont = True
        Me.cmdHataliMailYazdir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHataliMailYazdir.Image = My.Resources.Resources.search_32
        Me.cmdHataliMailYazdir.Location = New System.Drawing.Point(180, 34)
        Me.cmdHataliMailYazdir.Name = "cmdHataliMailYazdir"
        Me.cmdHataliMailYazdir.Size = New System.Drawing.Size(112, 45)
        Me.cmdHataliMailYazdir.TabIndex = 3
        Me.cmdHataliMailYazdir.Text = "Yazdır/Excel"
        '
        'cmdHataliMailList
        '
        Me.cmdHataliMailList.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdHataliMailList.Appearance.Options.UseFont = True
        Me.cmdHataliMailList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHataliMailList.Image = My.Resources.Resources.retweet_32
        Me.cmdHataliMailList.Location = New System.Drawing.Point(5, 34)
        Me.cmdHataliMailList.Name = "cmdHataliMailList"
        Me.cmdHataliMailList.Size = New System.Drawing.Size(169, 45)
        Me.cmdHataliMailList.TabIndex = 2
        Me.cmdHataliMailList.Text = "Hatalı Mailleri Listele"
        '
        'grdHataliMailList
        '
        Me.grdHataliMailList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdHataliMailList.Location = New System.Drawing.Point(5, 125)
        Me.grdHataliMailList.MainView = Me.GridView1
        Me.grdHataliMailList.Name = "grdHataliMailList"
        Me.grdHataliMailList.Size = New System.Drawing.Size(505, 515)
        Me.grdHataliMailList.TabIndex = 0
        Me.grdHataliMailList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24, Me.GridColumn25})
        Me.GridView1.GridControl = Me.grdHataliMailList
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFilter.DefaultFilterEditorView = DevExpress.XtraEditors.FilterEditorViewMode.VisualAndText
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn24, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Hatalı Mailler"
        Me.GridColumn24.FieldName = "HataliMailler"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.ReadOnly = True
        Me.GridColumn24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "HataliMailler", "Hatalı Mail Sayısı : {0}")})
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "HataSebebi"
        Me.GridColumn25.FieldName = "HataSebebi"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.ReadOnly = True
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.KrBitTarih)
        Me.XtraTabPage3.Controls.Add(Me.KrBasTarih)
        Me.XtraTabPage3.Controls.Add(Me.cmdDetayliMailYazdir)
        Me.XtraTabPage3.Controls.Add(Me.cmdGonderimDurum)
        Me.XtraTabPage3.Controls.Add(Me.grdDetayliMailDurumlari)
        Me.XtraTabPage3.Image = My.Resources.Resources.application_view_detail_icon
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1242, 647)
        Me.XtraTabPage3.Text = "Detaylı Mail Durumları"
        '
        'KrBitTarih
        '
        Me.KrBitTarih.EditValue = Nothing
        Me.KrBitTarih.Location = New System.Drawing.Point(432, 11)
        Me.KrBitTarih.Name = "KrBitTarih"
        Me.KrBitTarih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.KrBitTarih.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.KrBitTarih.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.KrBitTarih.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.KrBitTarih.Size = New System.Drawing.Size(173, 20)
        Me.KrBitTarih.TabIndex = 6
        '
        'KrBasTarih
        '
        Me.KrBasTarih.EditValue = Nothing
        Me.KrBasTarih.Location = New System.Drawing.Point(233, 11)
        Me.KrBasTarih.Name = "KrBasTarih"
        Me.KrBasTarih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.KrBasTarih.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.KrBasTarih.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.KrBasTarih.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.KrBasTarih.Size = New System.Drawing.Size(185, 20)
        Me.KrBasTarih.TabIndex = 5
        '
        'cmdDetayliMailYazdir
        '
        Me.cmdDetayliMailYazdir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDetayliMailYazdir.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdDetayliMailYazdir.Appearance.Options.UseFont = True
        Me.cmdDetayliMailYazdir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDetayliMailYazdir.Image = My.Resources.Resources.search_24
        Me.cmdDetayliMailYazdir.Location = New System.Drawing.Point(1075, 3)
        Me.cmdDetayliMailYazdir.Name = "cmdDetayliMailYazdir"
        Me.cmdDetayliMailYazdir.Size = New System.Drawing.Size(160, 32)
        Me.cmdDetayliMailYazdir.TabIndex = 4
        Me.cmdDetayliMailYazdir.Text = "Yazdır/Excel"
        '
        'cmdGonderimDurum
        '
        Me.cmdGonderimDurum.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdGonderimDurum.Appearance.Options.UseFont = True
        Me.cmdGonderimDurum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGonderimDurum.Image = My.Resources.Resources.retweet_24
        Me.cmdGonderimDurum.Location = New System.Drawing.Point(3, 3)
        Me.cmdGonderimDurum.Name = "cmdGonderimDurum"
        Me.cmdGonderimDurum.Size = New System.Drawing.Size(205, 32)
        Me.cmdGonderimDurum.TabIndex = 1
        Me.cmdGonderimDurum.Text = "Mail Durum Listesini Yenile"
        '
        'grdDetayliMailDurumlari
        '
        Me.grdDetayliMailDurumlari.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDetayliMailDurumlari.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdDetayliMailDurumlari.Location = New System.Drawing.Point(3, 37)
        Me.grdDetayliMailDurumlari.MainView = Me.GridView2
        Me.grdDetayliMailDurumlari.Name = "grdDetayliMailDurumlari"
        Me.grdDetayliMailDurumlari.Size = New System.Drawing.Size(1232, 606)
        Me.grdDetayliMailDurumlari.TabIndex = 0
        Me.grdDetayliMailDurumlari.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30})
        Me.GridView2.GridControl = Me.grdDetayliMailDurumlari
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "Deger2", Nothing, "({0} adet)")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsFind.AlwaysVisible = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "MAİL"
        Me.GridColumn26.FieldName = "Deger1"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 0
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "DURUM"
        Me.GridColumn27.FieldName = "Deger2"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 1
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "TARİH"
        Me.GridColumn28.FieldName = "Deger4"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "HATA"
        Me.GridColumn29.FieldName = "Deger6"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 3
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "KONU"
        Me.GridColumn30.FieldName = "Deger9"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 4
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage6.Controls.Add(Me.chartDurum)
        Me.XtraTabPage6.Image = My.Resources.Resources.pie_chart
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1242, 647)
        Me.XtraTabPage6.Text = " Durum Grafiği "
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = My.Resources.Resources.refresh_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(4, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(116, 36)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Yenile"
        '
        'chartDurum
        '
        Me.chartDurum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chartDurum.AppearanceNameSerializable = "In A Fog"
        XYDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XYDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        Me.chartDurum.Diagram = XYDiagram2
        Me.chartDurum.Legend.UseCheckBoxes = True
        Me.chartDurum.Location = New System.Drawing.Point(4, 45)
        Me.chartDurum.Name = "chartDurum"
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.Name = "Series 1"
        Series1.View = LineSeriesView4
        Series2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.Name = "Series 2"
        Series2.View = LineSeriesView5
        Me.chartDurum.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.chartDurum.SeriesTemplate.View = LineSeriesView6
        Me.chartDurum.Size = New System.Drawing.Size(1156, 586)
        Me.chartDurum.TabIndex = 0
        '
        'FrmMailGonder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 686)
        Me.Controls.Add(Me.tabMail)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Blue"
        Me.Name = "FrmMailGonder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenvotro TurboSMTP : Toplu Mail Gönder"
        CType(Me.grdMailGrup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMailGrupList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdGrupSil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Secim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdMailList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMail.ResumeLayout(False)
        Me.tabMailGonder.ResumeLayout(False)
        Me.tabMailGonder.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.txtMailHTML.ResumeLayout(False)
        Me.txtMailHTML.PerformLayout()
        Me.XtraTabPage8.ResumeLayout(False)
        CType(Me.grdGonderiMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGonderiMailList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.grdDosyalar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDosyalarList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdIptal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApiGonderimAd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMailKonu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGonderilenMailler.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.grdGonderilmisListe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGonderilmisListeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdMailGetir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdGonderiKontrol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailImages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMailRapor.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.ProgressBarHatali.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDetayliHataliMailList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDetayliHataliMailListDetay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmd2SeviyeSil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHataliMailList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.KrBitTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrBitTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrBasTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrBasTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDetayliMailDurumlari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(XYDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartDurum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
