Partial Class FrmSMSGonder
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSMSGonder))
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.TabAnaKontrol = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.grdSmsGrup = New DevExpress.XtraGrid.GridControl()
        Me.grdSmsGrupList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdGrupSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chk_Secim = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdMailList = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.cmdAdresBilgiKontrol = New DevExpress.XtraEditors.SimpleButton()
        Me.prgDurum = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.cmdYeniAdres = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMailKaydet = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMailList = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.ListSecim = New DevExpress.XtraEditors.ListBoxControl()
        Me.ListSecilen = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtEkleMailGrup = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtEkleGrupAd = New System.Windows.Forms.TextBox()
        Me.txtEkleGrupCins = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHesap = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMesaj = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdOzelAlan4 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOzelAlan3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOzelAlan2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOzelAlan1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAdEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.grdApiImza = New DevExpress.XtraGrid.GridControl()
        Me.grdApiImzaList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdApiImza = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdApiImzaSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.cmdHazirMesajEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSmsDefaultBaslik = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMesajSayisi = New DevExpress.XtraEditors.TextEdit()
        Me.txtKarakterSayisi = New DevExpress.XtraEditors.TextEdit()
        Me.cmdSMSGonder = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.ChkIleriTarih = New DevExpress.XtraEditors.CheckEdit()
        Me.txtIleriTarih = New DevExpress.XtraEditors.DateEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.LcDil = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.cmdGonderimDetay = New DevExpress.XtraEditors.SimpleButton()
        Me.grdMesajDetay = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdGonderimMaster = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSmsDurumKontrol = New DevExpress.XtraEditors.SimpleButton()
        Me.KrBitTarih = New System.Windows.Forms.DateTimePicker()
        Me.KrBasTarih = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grdList = New DevExpress.XtraGrid.GridControl()
        Me.grdListSecili = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdIleriTarihMesajIptal = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSmsDetayDurum = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.PAKETKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GONDERIMTARIH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SMSDURUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BASLIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.KREDI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GONADET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BASARILI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BASARISIZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ZAMANASIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BEKLEYEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DİGER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IADE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        CType(Me.TabAnaKontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAnaKontrol.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.grdSmsGrup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSmsGrupList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdGrupSil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Secim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdMailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.prgDurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtMailList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.ListSecim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListSecilen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtEkleMailGrup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEkleGrupCins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtHesap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtMesaj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.grdApiImza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdApiImzaList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdApiImza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdApiImzaSil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtSmsDefaultBaslik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtMesajSayisi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKarakterSayisi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.ChkIleriTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIleriTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIleriTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.LcDil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.grdMesajDetay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdListSecili, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdIleriTarihMesajIptal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSmsDetayDurum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabAnaKontrol
        '
        Me.TabAnaKontrol.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabAnaKontrol.Location = New System.Drawing.Point(12, 12)
        Me.TabAnaKontrol.Name = "TabAnaKontrol"
        Me.TabAnaKontrol.SelectedTabPage = Me.XtraTabPage1
        Me.TabAnaKontrol.Size = New System.Drawing.Size(360, 648)
        Me.TabAnaKontrol.TabIndex = 0
        Me.TabAnaKontrol.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.grdSmsGrup)
        Me.XtraTabPage1.Image = Global.MailSystem.My.Resources.Resources.idea_group
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(354, 601)
        Me.XtraTabPage1.Text = "Cep Telefon Grupları"
        '
        'grdSmsGrup
        '
        Me.grdSmsGrup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdSmsGrup.Location = New System.Drawing.Point(0, 0)
        Me.grdSmsGrup.MainView = Me.grdSmsGrupList
        Me.grdSmsGrup.Name = "grdSmsGrup"
        Me.grdSmsGrup.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chk_Secim, Me.cmdMailList, Me.cmdGrupSil})
        Me.grdSmsGrup.Size = New System.Drawing.Size(354, 601)
        Me.grdSmsGrup.TabIndex = 1
        Me.grdSmsGrup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdSmsGrupList})
        '
        'grdSmsGrupList
        '
        Me.grdSmsGrupList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn31, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn10})
        Me.grdSmsGrupList.GridControl = Me.grdSmsGrup
        Me.grdSmsGrupList.Name = "grdSmsGrupList"
        Me.grdSmsGrupList.OptionsView.ShowAutoFilterRow = True
        Me.grdSmsGrupList.OptionsView.ShowFooter = True
        Me.grdSmsGrupList.OptionsView.ShowGroupPanel = False
        Me.grdSmsGrupList.OptionsView.ShowIndicator = False
        Me.grdSmsGrupList.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn6, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "?"
        Me.GridColumn31.ColumnEdit = Me.cmdGrupSil
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 4
        Me.GridColumn31.Width = 24
        '
        'cmdGrupSil
        '
        Me.cmdGrupSil.AutoHeight = False
        SerializableAppearanceObject2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        SerializableAppearanceObject2.Options.UseFont = True
        Me.cmdGrupSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Global.MailSystem.My.Resources.Resources.Sil_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cmdGrupSil.Name = "cmdGrupSil"
        Me.cmdGrupSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Seç"
        Me.GridColumn5.ColumnEdit = Me.chk_Secim
        Me.GridColumn5.FieldName = "Secim"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 38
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
        Me.GridColumn6.Width = 165
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "Mail Sayısı"
        Me.GridColumn7.DisplayFormat.FormatString = "n0"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "Sayisi"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Sayisi", "Toplam Mail: {0}")})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 103
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = " "
        Me.GridColumn10.ColumnEdit = Me.cmdMailList
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 22
        '
        'cmdMailList
        '
        Me.cmdMailList.AutoHeight = False
        SerializableAppearanceObject1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        SerializableAppearanceObject1.Options.UseFont = True
        Me.cmdMailList.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("cmdMailList.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cmdMailList.Name = "cmdMailList"
        Me.cmdMailList.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.cmdAdresBilgiKontrol)
        Me.XtraTabPage4.Controls.Add(Me.prgDurum)
        Me.XtraTabPage4.Controls.Add(Me.cmdYeniAdres)
        Me.XtraTabPage4.Controls.Add(Me.cmdMailKaydet)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl10)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage4.Image = Global.MailSystem.My.Resources.Resources.add_group
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(354, 601)
        Me.XtraTabPage4.Text = "Cep Telefonu Yükle"
        '
        'cmdAdresBilgiKontrol
        '
        Me.cmdAdresBilgiKontrol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdresBilgiKontrol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAdresBilgiKontrol.Image = Global.MailSystem.My.Resources.Resources.ok_32
        Me.cmdAdresBilgiKontrol.Location = New System.Drawing.Point(3, 560)
        Me.cmdAdresBilgiKontrol.Name = "cmdAdresBilgiKontrol"
        Me.cmdAdresBilgiKontrol.Size = New System.Drawing.Size(116, 37)
        ToolTipTitleItem1.Appearance.Image = Global.MailSystem.My.Resources.Resources.Excel_icon
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = Global.MailSystem.My.Resources.Resources.Excel_icon
        ToolTipTitleItem1.Text = "Excel'den Düzenli Veri Aktarımı"
        ToolTipItem1.Appearance.Image = Global.MailSystem.My.Resources.Resources.document_save24
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = Global.MailSystem.My.Resources.Resources.document_save24
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Sütünlardan oluşan excel verilerini düzenli bir şekilde aktarmak için bu seçeneği" & _
    " kullanabilirsiniz."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmdAdresBilgiKontrol.SuperTip = SuperToolTip1
        Me.cmdAdresBilgiKontrol.TabIndex = 11
        Me.cmdAdresBilgiKontrol.Text = "Listeyi Kaydet"
        '
        'prgDurum
        '
        Me.prgDurum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.prgDurum.EditValue = "Kontrol Ediliyor..."
        Me.prgDurum.Location = New System.Drawing.Point(5, 538)
        Me.prgDurum.Name = "prgDurum"
        Me.prgDurum.Properties.ShowTitle = True
        Me.prgDurum.Size = New System.Drawing.Size(347, 18)
        Me.prgDurum.TabIndex = 13
        Me.prgDurum.Visible = False
        '
        'cmdYeniAdres
        '
        Me.cmdYeniAdres.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdYeniAdres.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdYeniAdres.Appearance.Options.UseFont = True
        Me.cmdYeniAdres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdYeniAdres.Image = Global.MailSystem.My.Resources.Resources.user_32
        Me.cmdYeniAdres.Location = New System.Drawing.Point(272, 560)
        Me.cmdYeniAdres.Name = "cmdYeniAdres"
        Me.cmdYeniAdres.Size = New System.Drawing.Size(80, 37)
        Me.cmdYeniAdres.TabIndex = 12
        Me.cmdYeniAdres.Text = "Yeni "
        '
        'cmdMailKaydet
        '
        Me.cmdMailKaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdMailKaydet.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdMailKaydet.Appearance.Options.UseFont = True
        Me.cmdMailKaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMailKaydet.Image = Global.MailSystem.My.Resources.Resources.list_32
        Me.cmdMailKaydet.Location = New System.Drawing.Point(125, 560)
        Me.cmdMailKaydet.Name = "cmdMailKaydet"
        Me.cmdMailKaydet.Size = New System.Drawing.Size(118, 37)
        ToolTipTitleItem2.Appearance.Image = Global.MailSystem.My.Resources.Resources.Email_Inbox_icon16
        ToolTipTitleItem2.Appearance.Options.UseImage = True
        ToolTipTitleItem2.Image = Global.MailSystem.My.Resources.Resources.Email_Inbox_icon16
        ToolTipTitleItem2.Text = "Karışık İçerikli Mail Aktarımı"
        ToolTipItem2.Appearance.Image = Global.MailSystem.My.Resources.Resources.document_save24
        ToolTipItem2.Appearance.Options.UseImage = True
        ToolTipItem2.Image = Global.MailSystem.My.Resources.Resources.document_save24
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Text formatında birbirleri ile noktalı virgül veya virgül ile ayrılmış karışık dü" & _
    "zenli maillerin aktarımı için bu seçeneği kullanabilirsiniz."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.cmdMailKaydet.SuperTip = SuperToolTip2
        Me.cmdMailKaydet.TabIndex = 10
        Me.cmdMailKaydet.Text = "Karışık Veri"
        '
        'GroupControl9
        '
        Me.GroupControl9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.CaptionImage = Global.MailSystem.My.Resources.Resources.edit_paste
        Me.GroupControl9.Controls.Add(Me.txtMailList)
        Me.GroupControl9.Location = New System.Drawing.Point(3, 242)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(349, 292)
        Me.GroupControl9.TabIndex = 9
        Me.GroupControl9.Text = "Cep telefonu listesini aşağıdaki alana yapıştırınız."
        '
        'txtMailList
        '
        Me.txtMailList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMailList.Location = New System.Drawing.Point(2, 32)
        Me.txtMailList.Name = "txtMailList"
        Me.txtMailList.Size = New System.Drawing.Size(345, 258)
        Me.txtMailList.TabIndex = 1
        '
        'GroupControl10
        '
        Me.GroupControl10.CaptionImage = Global.MailSystem.My.Resources.Resources._647702_excel_24
        Me.GroupControl10.Controls.Add(Me.LabelControl19)
        Me.GroupControl10.Controls.Add(Me.ListSecim)
        Me.GroupControl10.Controls.Add(Me.ListSecilen)
        Me.GroupControl10.Location = New System.Drawing.Point(3, 94)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(349, 142)
        Me.GroupControl10.TabIndex = 8
        Me.GroupControl10.Text = "Excel veya Not Defterinden Maillerinizi Yapıştırınız ve Sıralayınız :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(181, 62)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(163, 78)
        Me.LabelControl19.TabIndex = 2
        Me.LabelControl19.Text = resources.GetString("LabelControl19.Text")
        '
        'ListSecim
        '
        Me.ListSecim.Items.AddRange(New Object() {"Grup", "Firma", "AdSoyad", "Ozelalan5", "Ozelalan4", "Ozelalan3", "Ozelalan2", "Ozelalan1"})
        Me.ListSecim.Location = New System.Drawing.Point(3, 33)
        Me.ListSecim.Name = "ListSecim"
        Me.ListSecim.Size = New System.Drawing.Size(85, 107)
        Me.ListSecim.TabIndex = 1
        '
        'ListSecilen
        '
        Me.ListSecilen.Items.AddRange(New Object() {"CepTelefon"})
        Me.ListSecilen.Location = New System.Drawing.Point(94, 33)
        Me.ListSecilen.Name = "ListSecilen"
        Me.ListSecilen.Size = New System.Drawing.Size(85, 107)
        Me.ListSecilen.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupControl5.AppearanceCaption.Image = CType(resources.GetObject("GroupControl5.AppearanceCaption.Image"), System.Drawing.Image)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseImage = True
        Me.GroupControl5.CaptionImage = CType(resources.GetObject("GroupControl5.CaptionImage"), System.Drawing.Image)
        Me.GroupControl5.Controls.Add(Me.txtEkleMailGrup)
        Me.GroupControl5.Controls.Add(Me.txtEkleGrupAd)
        Me.GroupControl5.Controls.Add(Me.txtEkleGrupCins)
        Me.GroupControl5.Location = New System.Drawing.Point(3, 5)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(349, 86)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Cep Telefonu Listeniz İçin Grup Belirleyiniz : "
        '
        'txtEkleMailGrup
        '
        Me.txtEkleMailGrup.Location = New System.Drawing.Point(6, 58)
        Me.txtEkleMailGrup.Name = "txtEkleMailGrup"
        Me.txtEkleMailGrup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtEkleMailGrup.Properties.DisplayMember = "GrupAd"
        Me.txtEkleMailGrup.Properties.NullText = ""
        Me.txtEkleMailGrup.Properties.ValueMember = "GrupAd"
        Me.txtEkleMailGrup.Properties.View = Me.GridView2
        Me.txtEkleMailGrup.Size = New System.Drawing.Size(338, 20)
        Me.txtEkleMailGrup.TabIndex = 3
        Me.txtEkleMailGrup.Visible = False
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Grup Adı :"
        Me.GridColumn9.FieldName = "GrupAd"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'txtEkleGrupAd
        '
        Me.txtEkleGrupAd.Location = New System.Drawing.Point(5, 58)
        Me.txtEkleGrupAd.Name = "txtEkleGrupAd"
        Me.txtEkleGrupAd.Size = New System.Drawing.Size(339, 21)
        Me.txtEkleGrupAd.TabIndex = 2
        '
        'txtEkleGrupCins
        '
        Me.txtEkleGrupCins.EditValue = 2
        Me.txtEkleGrupCins.Location = New System.Drawing.Point(6, 31)
        Me.txtEkleGrupCins.Name = "txtEkleGrupCins"
        Me.txtEkleGrupCins.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtEkleGrupCins.Properties.Appearance.Options.UseBackColor = True
        Me.txtEkleGrupCins.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Yeni Grup"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Aktif Grup"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Ben Belirleyeceğim")})
        Me.txtEkleGrupCins.Size = New System.Drawing.Size(338, 24)
        Me.txtEkleGrupCins.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImage = Global.MailSystem.My.Resources.Resources.earning_statements
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtHesap)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 487)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(496, 109)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Sms Hesap Bilgileriniz :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 24.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(296, 49)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(79, 40)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "ADET"
        '
        'txtHesap
        '
        Me.txtHesap.Location = New System.Drawing.Point(94, 47)
        Me.txtHesap.Name = "txtHesap"
        Me.txtHesap.Properties.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtHesap.Properties.Appearance.Options.UseFont = True
        Me.txtHesap.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHesap.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtHesap.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtHesap.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtHesap.Properties.ReadOnly = True
        Me.txtHesap.Size = New System.Drawing.Size(196, 44)
        Me.txtHesap.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImage = Global.MailSystem.My.Resources.Resources.bubbles_24
        Me.GroupControl2.Controls.Add(Me.txtMesaj)
        Me.GroupControl2.Controls.Add(Me.GroupControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 13)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(496, 311)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Göndermek İstediğiniz Mesajı Yazınız :"
        '
        'txtMesaj
        '
        Me.txtMesaj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMesaj.Location = New System.Drawing.Point(2, 29)
        Me.txtMesaj.Name = "txtMesaj"
        Me.txtMesaj.Properties.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 11.0!)
        Me.txtMesaj.Properties.Appearance.Options.UseFont = True
        Me.txtMesaj.Size = New System.Drawing.Size(491, 206)
        Me.txtMesaj.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.CaptionImage = Global.MailSystem.My.Resources.Resources.user_group_24
        Me.GroupControl6.Controls.Add(Me.cmdOzelAlan4)
        Me.GroupControl6.Controls.Add(Me.cmdOzelAlan3)
        Me.GroupControl6.Controls.Add(Me.cmdOzelAlan2)
        Me.GroupControl6.Controls.Add(Me.cmdOzelAlan1)
        Me.GroupControl6.Controls.Add(Me.cmdAdEkle)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl6.Location = New System.Drawing.Point(2, 241)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(492, 68)
        Me.GroupControl6.TabIndex = 4
        Me.GroupControl6.Text = "Kişiye Özel Mesaj Gönder"
        '
        'cmdOzelAlan4
        '
        Me.cmdOzelAlan4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan4.Image = Global.MailSystem.My.Resources.Resources.Artı_16
        Me.cmdOzelAlan4.Location = New System.Drawing.Point(387, 38)
        Me.cmdOzelAlan4.Name = "cmdOzelAlan4"
        Me.cmdOzelAlan4.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan4.TabIndex = 0
        Me.cmdOzelAlan4.Text = "Özel Alan 4"
        '
        'cmdOzelAlan3
        '
        Me.cmdOzelAlan3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan3.Image = Global.MailSystem.My.Resources.Resources.Artı_16
        Me.cmdOzelAlan3.Location = New System.Drawing.Point(294, 38)
        Me.cmdOzelAlan3.Name = "cmdOzelAlan3"
        Me.cmdOzelAlan3.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan3.TabIndex = 0
        Me.cmdOzelAlan3.Text = "Özel Alan 3"
        '
        'cmdOzelAlan2
        '
        Me.cmdOzelAlan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan2.Image = Global.MailSystem.My.Resources.Resources.Artı_16
        Me.cmdOzelAlan2.Location = New System.Drawing.Point(201, 38)
        Me.cmdOzelAlan2.Name = "cmdOzelAlan2"
        Me.cmdOzelAlan2.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan2.TabIndex = 0
        Me.cmdOzelAlan2.Text = "Özel Alan 2"
        '
        'cmdOzelAlan1
        '
        Me.cmdOzelAlan1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOzelAlan1.Image = Global.MailSystem.My.Resources.Resources.Artı_16
        Me.cmdOzelAlan1.Location = New System.Drawing.Point(108, 38)
        Me.cmdOzelAlan1.Name = "cmdOzelAlan1"
        Me.cmdOzelAlan1.Size = New System.Drawing.Size(87, 23)
        Me.cmdOzelAlan1.TabIndex = 0
        Me.cmdOzelAlan1.Text = "Özel Alan 1"
        '
        'cmdAdEkle
        '
        Me.cmdAdEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAdEkle.Image = Global.MailSystem.My.Resources.Resources.Artı_16
        Me.cmdAdEkle.Location = New System.Drawing.Point(15, 38)
        Me.cmdAdEkle.Name = "cmdAdEkle"
        Me.cmdAdEkle.Size = New System.Drawing.Size(87, 23)
        Me.cmdAdEkle.TabIndex = 0
        Me.cmdAdEkle.Text = "Ad Soyad"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImage = Global.MailSystem.My.Resources.Resources.star_24
        Me.GroupControl3.Controls.Add(Me.grdApiImza)
        Me.GroupControl3.Controls.Add(Me.cmdHazirMesajEkle)
        Me.GroupControl3.Location = New System.Drawing.Point(516, 13)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(346, 311)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Hazır Mesajlar :"
        '
        'grdApiImza
        '
        Me.grdApiImza.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdApiImza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdApiImza.Location = New System.Drawing.Point(2, 32)
        Me.grdApiImza.MainView = Me.grdApiImzaList
        Me.grdApiImza.Name = "grdApiImza"
        Me.grdApiImza.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdApiImza, Me.cmdApiImzaSil})
        Me.grdApiImza.Size = New System.Drawing.Size(342, 245)
        Me.grdApiImza.TabIndex = 1
        Me.grdApiImza.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdApiImzaList})
        '
        'grdApiImzaList
        '
        Me.grdApiImzaList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn44, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn45})
        Me.grdApiImzaList.GridControl = Me.grdApiImza
        Me.grdApiImzaList.Name = "grdApiImzaList"
        Me.grdApiImzaList.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdApiImzaList.OptionsView.ShowGroupPanel = False
        Me.grdApiImzaList.OptionsView.ShowIndicator = False
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "!"
        Me.GridColumn44.ColumnEdit = Me.cmdApiImza
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn44.OptionsFilter.AllowFilter = False
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 0
        Me.GridColumn44.Width = 32
        '
        'cmdApiImza
        '
        Me.cmdApiImza.AutoHeight = False
        SerializableAppearanceObject3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        SerializableAppearanceObject3.Options.UseFont = True
        Me.cmdApiImza.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Global.MailSystem.My.Resources.Resources.profile_check_icon, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.cmdApiImza.Name = "cmdApiImza"
        Me.cmdApiImza.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "GridColumn33"
        Me.GridColumn33.FieldName = "ApiKey"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "GridColumn34"
        Me.GridColumn34.FieldName = "ApiSira"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "GridColumn35"
        Me.GridColumn35.FieldName = "ApiTip"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Konu"
        Me.GridColumn36.FieldName = "ApiKonu"
        Me.GridColumn36.Image = Global.MailSystem.My.Resources.Resources.text_signature_icon__1_
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 1
        Me.GridColumn36.Width = 286
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "GridColumn37"
        Me.GridColumn37.FieldName = "ApiIcerik"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "!"
        Me.GridColumn45.ColumnEdit = Me.cmdApiImzaSil
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn45.OptionsFilter.AllowFilter = False
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 2
        Me.GridColumn45.Width = 30
        '
        'cmdApiImzaSil
        '
        Me.cmdApiImzaSil.AutoHeight = False
        SerializableAppearanceObject4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        SerializableAppearanceObject4.Options.UseFont = True
        Me.cmdApiImzaSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Global.MailSystem.My.Resources.Resources.DeleteRed24, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cmdApiImzaSil.Name = "cmdApiImzaSil"
        Me.cmdApiImzaSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'cmdHazirMesajEkle
        '
        Me.cmdHazirMesajEkle.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdHazirMesajEkle.Appearance.Options.UseFont = True
        Me.cmdHazirMesajEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHazirMesajEkle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdHazirMesajEkle.Image = Global.MailSystem.My.Resources.Resources.Artı_16
        Me.cmdHazirMesajEkle.Location = New System.Drawing.Point(2, 277)
        Me.cmdHazirMesajEkle.Name = "cmdHazirMesajEkle"
        Me.cmdHazirMesajEkle.Size = New System.Drawing.Size(342, 32)
        Me.cmdHazirMesajEkle.TabIndex = 5
        Me.cmdHazirMesajEkle.Text = "Hazır Mesaj Listesine Ekle"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.CaptionImage = Global.MailSystem.My.Resources.Resources.stock_insert_caption
        Me.GroupControl4.Controls.Add(Me.txtSmsDefaultBaslik)
        Me.GroupControl4.Location = New System.Drawing.Point(516, 405)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(346, 74)
        Me.GroupControl4.TabIndex = 4
        Me.GroupControl4.Text = "Mesaj Başlığını Seçiniz :"
        '
        'txtSmsDefaultBaslik
        '
        Me.txtSmsDefaultBaslik.Location = New System.Drawing.Point(8, 37)
        Me.txtSmsDefaultBaslik.Name = "txtSmsDefaultBaslik"
        Me.txtSmsDefaultBaslik.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtSmsDefaultBaslik.Properties.Appearance.Options.UseFont = True
        Me.txtSmsDefaultBaslik.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSmsDefaultBaslik.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtSmsDefaultBaslik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSmsDefaultBaslik.Properties.DropDownRows = 14
        Me.txtSmsDefaultBaslik.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSmsDefaultBaslik.Size = New System.Drawing.Size(333, 30)
        Me.txtSmsDefaultBaslik.TabIndex = 3
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.CaptionImage = Global.MailSystem.My.Resources.Resources.Pie_Chart_24x24
        Me.GroupControl7.Controls.Add(Me.LabelControl5)
        Me.GroupControl7.Controls.Add(Me.LabelControl4)
        Me.GroupControl7.Controls.Add(Me.txtMesajSayisi)
        Me.GroupControl7.Controls.Add(Me.txtKarakterSayisi)
        Me.GroupControl7.Location = New System.Drawing.Point(6, 330)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(496, 68)
        Me.GroupControl7.TabIndex = 4
        Me.GroupControl7.Text = "İstatistiki Bilgi :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(293, 40)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "Mesaj Sayısı :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(5, 39)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Karakter Sayısı :"
        '
        'txtMesajSayisi
        '
        Me.txtMesajSayisi.Location = New System.Drawing.Point(379, 34)
        Me.txtMesajSayisi.Name = "txtMesajSayisi"
        Me.txtMesajSayisi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtMesajSayisi.Properties.Appearance.Options.UseFont = True
        Me.txtMesajSayisi.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMesajSayisi.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtMesajSayisi.Properties.ReadOnly = True
        Me.txtMesajSayisi.Size = New System.Drawing.Size(112, 30)
        Me.txtMesajSayisi.TabIndex = 1
        '
        'txtKarakterSayisi
        '
        Me.txtKarakterSayisi.Location = New System.Drawing.Point(105, 34)
        Me.txtKarakterSayisi.Name = "txtKarakterSayisi"
        Me.txtKarakterSayisi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtKarakterSayisi.Properties.Appearance.Options.UseFont = True
        Me.txtKarakterSayisi.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKarakterSayisi.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtKarakterSayisi.Properties.ReadOnly = True
        Me.txtKarakterSayisi.Size = New System.Drawing.Size(106, 30)
        Me.txtKarakterSayisi.TabIndex = 0
        '
        'cmdSMSGonder
        '
        Me.cmdSMSGonder.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 24.0!)
        Me.cmdSMSGonder.Appearance.Options.UseFont = True
        Me.cmdSMSGonder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSMSGonder.Image = Global.MailSystem.My.Resources.Resources.send_group
        Me.cmdSMSGonder.Location = New System.Drawing.Point(516, 487)
        Me.cmdSMSGonder.Name = "cmdSMSGonder"
        Me.cmdSMSGonder.Size = New System.Drawing.Size(346, 109)
        Me.cmdSMSGonder.TabIndex = 5
        Me.cmdSMSGonder.Text = "SMS GÖNDER"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.CaptionImage = Global.MailSystem.My.Resources.Resources.Timetable
        Me.GroupControl8.Controls.Add(Me.ChkIleriTarih)
        Me.GroupControl8.Controls.Add(Me.txtIleriTarih)
        Me.GroupControl8.Location = New System.Drawing.Point(6, 405)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(496, 74)
        Me.GroupControl8.TabIndex = 6
        Me.GroupControl8.Text = "İleri Tarihli Mesaj İçin Tarihi Giriniz :"
        '
        'ChkIleriTarih
        '
        Me.ChkIleriTarih.Location = New System.Drawing.Point(5, 42)
        Me.ChkIleriTarih.Name = "ChkIleriTarih"
        Me.ChkIleriTarih.Properties.Caption = "İleri tarihli mesaj göndermek istiyor musunuz ?"
        Me.ChkIleriTarih.Size = New System.Drawing.Size(248, 19)
        Me.ChkIleriTarih.TabIndex = 2
        '
        'txtIleriTarih
        '
        Me.txtIleriTarih.EditValue = Nothing
        Me.txtIleriTarih.Location = New System.Drawing.Point(259, 37)
        Me.txtIleriTarih.Name = "txtIleriTarih"
        Me.txtIleriTarih.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtIleriTarih.Properties.Appearance.Options.UseFont = True
        Me.txtIleriTarih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIleriTarih.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtIleriTarih.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIleriTarih.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.ClassicNew
        Me.txtIleriTarih.Properties.DisplayFormat.FormatString = "g"
        Me.txtIleriTarih.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtIleriTarih.Properties.Mask.EditMask = "g"
        Me.txtIleriTarih.Properties.ReadOnly = True
        Me.txtIleriTarih.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIleriTarih.Size = New System.Drawing.Size(232, 30)
        Me.txtIleriTarih.TabIndex = 1
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(374, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(876, 648)
        Me.XtraTabControl1.TabIndex = 7
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage2.Controls.Add(Me.cmdSMSGonder)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage2.Image = Global.MailSystem.My.Resources.Resources.more
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(870, 601)
        Me.XtraTabPage2.Text = " KISA MESAJ GÖNDER :"
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.CaptionImage = Global.MailSystem.My.Resources.Resources.stock_insert_caption
        Me.GroupControl11.Controls.Add(Me.LcDil)
        Me.GroupControl11.Location = New System.Drawing.Point(516, 330)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(346, 68)
        Me.GroupControl11.TabIndex = 4
        Me.GroupControl11.Text = "Mesaj Dili :"
        '
        'LcDil
        '
        Me.LcDil.EditValue = 1
        Me.LcDil.Location = New System.Drawing.Point(8, 36)
        Me.LcDil.Name = "LcDil"
        Me.LcDil.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Türkçe"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Uluslararası")})
        Me.LcDil.Size = New System.Drawing.Size(176, 27)
        Me.LcDil.TabIndex = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.cmdGonderimDetay)
        Me.XtraTabPage3.Controls.Add(Me.grdMesajDetay)
        Me.XtraTabPage3.Controls.Add(Me.cmdGonderimMaster)
        Me.XtraTabPage3.Controls.Add(Me.cmdSmsDurumKontrol)
        Me.XtraTabPage3.Controls.Add(Me.KrBitTarih)
        Me.XtraTabPage3.Controls.Add(Me.KrBasTarih)
        Me.XtraTabPage3.Controls.Add(Me.Label9)
        Me.XtraTabPage3.Controls.Add(Me.grdList)
        Me.XtraTabPage3.Image = Global.MailSystem.My.Resources.Resources.schedule
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(870, 601)
        Me.XtraTabPage3.Text = " KISA MESAJ RAPORLARI  :"
        '
        'cmdGonderimDetay
        '
        Me.cmdGonderimDetay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGonderimDetay.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdGonderimDetay.Appearance.Options.UseFont = True
        Me.cmdGonderimDetay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGonderimDetay.Image = Global.MailSystem.My.Resources.Resources.Preview_icon
        Me.cmdGonderimDetay.Location = New System.Drawing.Point(738, 396)
        Me.cmdGonderimDetay.Name = "cmdGonderimDetay"
        Me.cmdGonderimDetay.Size = New System.Drawing.Size(113, 29)
        Me.cmdGonderimDetay.TabIndex = 26
        Me.cmdGonderimDetay.Text = "Yazdır/Excel"
        '
        'grdMesajDetay
        '
        Me.grdMesajDetay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMesajDetay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdMesajDetay.Location = New System.Drawing.Point(3, 385)
        Me.grdMesajDetay.MainView = Me.GridView3
        Me.grdMesajDetay.Name = "grdMesajDetay"
        Me.grdMesajDetay.Size = New System.Drawing.Size(862, 213)
        Me.grdMesajDetay.TabIndex = 27
        Me.grdMesajDetay.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3})
        Me.GridView3.GridControl = Me.grdMesajDetay
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsFind.AlwaysVisible = True
        Me.GridView3.OptionsView.ShowIndicator = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "CEP TELEFONU"
        Me.GridColumn2.FieldName = "CEPTELEFONU"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 257
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GÖNDERİM DURUMU"
        Me.GridColumn3.FieldName = "DURUM"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 630
        '
        'cmdGonderimMaster
        '
        Me.cmdGonderimMaster.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGonderimMaster.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdGonderimMaster.Appearance.Options.UseFont = True
        Me.cmdGonderimMaster.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGonderimMaster.Image = Global.MailSystem.My.Resources.Resources.Preview_icon
        Me.cmdGonderimMaster.Location = New System.Drawing.Point(747, 5)
        Me.cmdGonderimMaster.Name = "cmdGonderimMaster"
        Me.cmdGonderimMaster.Size = New System.Drawing.Size(113, 29)
        Me.cmdGonderimMaster.TabIndex = 26
        Me.cmdGonderimMaster.Text = "Yazdır/Excel"
        '
        'cmdSmsDurumKontrol
        '
        Me.cmdSmsDurumKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdSmsDurumKontrol.Appearance.Options.UseFont = True
        Me.cmdSmsDurumKontrol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSmsDurumKontrol.Image = Global.MailSystem.My.Resources.Resources.document_save24
        Me.cmdSmsDurumKontrol.Location = New System.Drawing.Point(368, 5)
        Me.cmdSmsDurumKontrol.Name = "cmdSmsDurumKontrol"
        Me.cmdSmsDurumKontrol.Size = New System.Drawing.Size(165, 29)
        Me.cmdSmsDurumKontrol.TabIndex = 25
        Me.cmdSmsDurumKontrol.Text = "Sms Durum Listele"
        '
        'KrBitTarih
        '
        Me.KrBitTarih.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KrBitTarih.CalendarFont = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KrBitTarih.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.KrBitTarih.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KrBitTarih.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KrBitTarih.Location = New System.Drawing.Point(216, 9)
        Me.KrBitTarih.Name = "KrBitTarih"
        Me.KrBitTarih.Size = New System.Drawing.Size(146, 22)
        Me.KrBitTarih.TabIndex = 24
        '
        'KrBasTarih
        '
        Me.KrBasTarih.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KrBasTarih.CalendarFont = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KrBasTarih.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.KrBasTarih.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KrBasTarih.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KrBasTarih.Location = New System.Drawing.Point(64, 9)
        Me.KrBasTarih.Name = "KrBasTarih"
        Me.KrBasTarih.Size = New System.Drawing.Size(146, 22)
        Me.KrBasTarih.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "TARİH"
        '
        'grdList
        '
        Me.grdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdList.Location = New System.Drawing.Point(3, 40)
        Me.grdList.MainView = Me.grdListSecili
        Me.grdList.Name = "grdList"
        Me.grdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdIleriTarihMesajIptal, Me.cmdSmsDetayDurum})
        Me.grdList.Size = New System.Drawing.Size(862, 339)
        Me.grdList.TabIndex = 0
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdListSecili})
        '
        'grdListSecili
        '
        Me.grdListSecili.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn4, Me.PAKETKOD, Me.GONDERIMTARIH, Me.SMSDURUM, Me.BASLIK, Me.KREDI, Me.GONADET, Me.BASARILI, Me.BASARISIZ, Me.ZAMANASIM, Me.BEKLEYEN, Me.DİGER, Me.IADE})
        Me.grdListSecili.GridControl = Me.grdList
        Me.grdListSecili.Name = "grdListSecili"
        Me.grdListSecili.OptionsView.ShowFooter = True
        Me.grdListSecili.OptionsView.ShowGroupPanel = False
        Me.grdListSecili.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.ColumnEdit = Me.cmdIleriTarihMesajIptal
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 11
        Me.GridColumn1.Width = 36
        '
        'cmdIleriTarihMesajIptal
        '
        Me.cmdIleriTarihMesajIptal.AutoHeight = False
        ToolTipTitleItem3.Appearance.Image = Global.MailSystem.My.Resources.Resources._stop
        ToolTipTitleItem3.Appearance.Options.UseImage = True
        ToolTipTitleItem3.Image = Global.MailSystem.My.Resources.Resources._stop
        ToolTipTitleItem3.Text = "İleri Tarihli Mesaj İptali"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Mesajı İptal Etmek İçin Tıklayın." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "İptal Sonras" & _
    "ında Tekrar Durum Raporunu " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lütfen Kontrol Ediniz."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SerializableAppearanceObject7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        SerializableAppearanceObject7.Options.UseFont = True
        Me.cmdIleriTarihMesajIptal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Global.MailSystem.My.Resources.Resources._stop, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, SuperToolTip3, True)})
        Me.cmdIleriTarihMesajIptal.Name = "cmdIleriTarihMesajIptal"
        Me.cmdIleriTarihMesajIptal.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "!"
        Me.GridColumn4.ColumnEdit = Me.cmdSmsDetayDurum
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 37
        '
        'cmdSmsDetayDurum
        '
        Me.cmdSmsDetayDurum.AutoHeight = False
        SerializableAppearanceObject5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        SerializableAppearanceObject5.Options.UseFont = True
        Me.cmdSmsDetayDurum.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Global.MailSystem.My.Resources.Resources.profile_check_icon, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "Detay Durum İçin Tıklayın!", Nothing, Nothing, True)})
        Me.cmdSmsDetayDurum.Name = "cmdSmsDetayDurum"
        Me.cmdSmsDetayDurum.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'PAKETKOD
        '
        Me.PAKETKOD.Caption = "PAKET KOD"
        Me.PAKETKOD.FieldName = "PAKETKOD"
        Me.PAKETKOD.Name = "PAKETKOD"
        Me.PAKETKOD.OptionsColumn.AllowEdit = False
        '
        'GONDERIMTARIH
        '
        Me.GONDERIMTARIH.Caption = "GÖNDERİM TARİH"
        Me.GONDERIMTARIH.DisplayFormat.FormatString = "g"
        Me.GONDERIMTARIH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GONDERIMTARIH.FieldName = "GONDERIMTARIH"
        Me.GONDERIMTARIH.Name = "GONDERIMTARIH"
        Me.GONDERIMTARIH.OptionsColumn.AllowEdit = False
        Me.GONDERIMTARIH.Visible = True
        Me.GONDERIMTARIH.VisibleIndex = 2
        Me.GONDERIMTARIH.Width = 98
        '
        'SMSDURUM
        '
        Me.SMSDURUM.Caption = "SMS DURUM"
        Me.SMSDURUM.FieldName = "SMSDURUM"
        Me.SMSDURUM.Name = "SMSDURUM"
        Me.SMSDURUM.OptionsColumn.AllowEdit = False
        Me.SMSDURUM.Visible = True
        Me.SMSDURUM.VisibleIndex = 1
        Me.SMSDURUM.Width = 80
        '
        'BASLIK
        '
        Me.BASLIK.Caption = "BAŞLIK"
        Me.BASLIK.FieldName = "BASLIK"
        Me.BASLIK.Name = "BASLIK"
        Me.BASLIK.OptionsColumn.AllowEdit = False
        Me.BASLIK.Visible = True
        Me.BASLIK.VisibleIndex = 3
        Me.BASLIK.Width = 89
        '
        'KREDI
        '
        Me.KREDI.Caption = "KREDİ"
        Me.KREDI.FieldName = "KREDI"
        Me.KREDI.Name = "KREDI"
        Me.KREDI.OptionsColumn.AllowEdit = False
        Me.KREDI.OptionsColumn.FixedWidth = True
        Me.KREDI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.KREDI.Visible = True
        Me.KREDI.VisibleIndex = 4
        Me.KREDI.Width = 74
        '
        'GONADET
        '
        Me.GONADET.Caption = "GÖN.ADET"
        Me.GONADET.FieldName = "GONADET"
        Me.GONADET.Name = "GONADET"
        Me.GONADET.OptionsColumn.AllowEdit = False
        Me.GONADET.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GONADET.Visible = True
        Me.GONADET.VisibleIndex = 5
        Me.GONADET.Width = 66
        '
        'BASARILI
        '
        Me.BASARILI.Caption = "BAŞARILI"
        Me.BASARILI.FieldName = "BASARILI"
        Me.BASARILI.Name = "BASARILI"
        Me.BASARILI.OptionsColumn.AllowEdit = False
        Me.BASARILI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.BASARILI.Visible = True
        Me.BASARILI.VisibleIndex = 6
        Me.BASARILI.Width = 80
        '
        'BASARISIZ
        '
        Me.BASARISIZ.Caption = "BAŞARISIZ"
        Me.BASARISIZ.FieldName = "BASARISIZ"
        Me.BASARISIZ.Name = "BASARISIZ"
        Me.BASARISIZ.OptionsColumn.AllowEdit = False
        Me.BASARISIZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.BASARISIZ.Visible = True
        Me.BASARISIZ.VisibleIndex = 7
        Me.BASARISIZ.Width = 86
        '
        'ZAMANASIM
        '
        Me.ZAMANASIM.Caption = "ZAMAN AŞIM"
        Me.ZAMANASIM.FieldName = "ZAMANASIM"
        Me.ZAMANASIM.Name = "ZAMANASIM"
        Me.ZAMANASIM.OptionsColumn.AllowEdit = False
        Me.ZAMANASIM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.ZAMANASIM.Visible = True
        Me.ZAMANASIM.VisibleIndex = 8
        Me.ZAMANASIM.Width = 84
        '
        'BEKLEYEN
        '
        Me.BEKLEYEN.Caption = "BEKLEYEN"
        Me.BEKLEYEN.FieldName = "BEKLEYEN"
        Me.BEKLEYEN.Name = "BEKLEYEN"
        Me.BEKLEYEN.OptionsColumn.AllowEdit = False
        Me.BEKLEYEN.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.BEKLEYEN.Visible = True
        Me.BEKLEYEN.VisibleIndex = 9
        Me.BEKLEYEN.Width = 69
        '
        'DİGER
        '
        Me.DİGER.Caption = "DİĞER"
        Me.DİGER.FieldName = "DIGER"
        Me.DİGER.Name = "DİGER"
        Me.DİGER.OptionsColumn.AllowEdit = False
        Me.DİGER.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        '
        'IADE
        '
        Me.IADE.Caption = "İADE"
        Me.IADE.DisplayFormat.FormatString = "n0"
        Me.IADE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IADE.FieldName = "IADE"
        Me.IADE.Name = "IADE"
        Me.IADE.OptionsColumn.AllowEdit = False
        Me.IADE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.IADE.Visible = True
        Me.IADE.VisibleIndex = 10
        Me.IADE.Width = 56
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.WebBrowser1)
        Me.XtraTabPage5.Image = Global.MailSystem.My.Resources.Resources.download
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(870, 601)
        Me.XtraTabPage5.Text = " KONTÖR SATIN AL :"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(17, 23)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(821, 542)
        Me.WebBrowser1.TabIndex = 1
        '
        'FrmSMSGonder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1251, 660)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.TabAnaKontrol)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSMSGonder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenvotro TurboSMS"
        CType(Me.TabAnaKontrol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAnaKontrol.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.grdSmsGrup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSmsGrupList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdGrupSil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Secim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdMailList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.prgDurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtMailList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.ListSecim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListSecilen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtEkleMailGrup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEkleGrupCins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtHesap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtMesaj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.grdApiImza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdApiImzaList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdApiImza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdApiImzaSil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtSmsDefaultBaslik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.txtMesajSayisi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKarakterSayisi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.ChkIleriTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIleriTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIleriTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.LcDil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.grdMesajDetay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdListSecili, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdIleriTarihMesajIptal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSmsDetayDurum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
