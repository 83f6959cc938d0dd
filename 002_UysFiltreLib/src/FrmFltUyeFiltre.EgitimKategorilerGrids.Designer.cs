using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Xpo;
using DevExpress.XtraTreeList;
using DevExpress.XtraEditors;
using DevExpress.XtraBars;

namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre : System.Windows.Forms.Form
    {
        private void InitializeEgitimKategorilerTabsAndGrids()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FrmFltUyeFiltre));
            DevExpress.XtraGrid.StyleFormatCondition styleFormatCondition1 = new DevExpress.XtraGrid.StyleFormatCondition();
            //
            //labelControl23
            //
            this.labelControl23.TabIndex = 121;
            this.labelControl23.Text = "Özel Metin Alan 1 : ";
            //
            //TabEgitim
            //
            this.TabEgitim.Controls.Add(this.BitEgtOkulNo);
            this.TabEgitim.Controls.Add(this.EgtOkulNo);
            this.TabEgitim.Controls.Add(this.labelControl43);
            this.TabEgitim.Controls.Add(this.EgtKurumID);
            this.TabEgitim.Controls.Add(this.labelControl42);
            this.TabEgitim.Controls.Add(this.EgtBolumAd);
            this.TabEgitim.Controls.Add(this.labelControl41);
            this.TabEgitim.Controls.Add(this.EgtFakulteAd);
            this.TabEgitim.Controls.Add(this.labelControl40);
            this.TabEgitim.Controls.Add(this.BitMezuniyetYil);
            this.TabEgitim.Controls.Add(this.EgtBitYil);
            this.TabEgitim.Controls.Add(this.labelControl39);
            this.TabEgitim.Controls.Add(this.labelControl38);
            this.TabEgitim.Controls.Add(this.EgtDurumId);
            this.TabEgitim.Name = "TabEgitim";
            this.TabEgitim.Size = new System.Drawing.Size(993, 144);
            this.TabEgitim.Text = "EĞİTİM";
            //
            //BitEgtOkulNo
            //
            this.BitEgtOkulNo.Location = new System.Drawing.Point(469, 15);
            this.BitEgtOkulNo.MenuManager = this.BarMenu;
            this.BitEgtOkulNo.Name = "BitEgtOkulNo";
            this.BitEgtOkulNo.Size = new System.Drawing.Size(100, 20);
            this.BitEgtOkulNo.TabIndex = 227;
            //
            //EgtOkulNo
            //
            this.EgtOkulNo.Location = new System.Drawing.Point(377, 15);
            this.EgtOkulNo.MenuManager = this.BarMenu;
            this.EgtOkulNo.Name = "EgtOkulNo";
            this.EgtOkulNo.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EgtOkulNo.Size = new System.Drawing.Size(86, 20);
            this.EgtOkulNo.TabIndex = 226;
            //
            //labelControl43
            //
            this.labelControl43.Location = new System.Drawing.Point(295, 18);
            this.labelControl43.Name = "labelControl43";
            this.labelControl43.Size = new System.Drawing.Size(75, 13);
            this.labelControl43.TabIndex = 225;
            this.labelControl43.Text = "Okul Numarası :";
            //
            //EgtKurumID
            //
            this.EgtKurumID.Location = new System.Drawing.Point(93, 103);
            this.EgtKurumID.MenuManager = this.BarMenu;
            this.EgtKurumID.Name = "EgtKurumID";
            this.EgtKurumID.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EgtKurumID.Size = new System.Drawing.Size(192, 20);
            this.EgtKurumID.TabIndex = 224;
            this.EgtKurumID.Tag = "EgtKurumID";
            //
            //labelControl42
            //
            this.labelControl42.Location = new System.Drawing.Point(11, 106);
            this.labelControl42.Name = "labelControl42";
            this.labelControl42.Size = new System.Drawing.Size(74, 13);
            this.labelControl42.TabIndex = 223;
            this.labelControl42.Text = "Eğitim Kurumu :";
            //
            //EgtBolumAd
            //
            this.EgtBolumAd.Location = new System.Drawing.Point(93, 81);
            this.EgtBolumAd.MenuManager = this.BarMenu;
            this.EgtBolumAd.Name = "EgtBolumAd";
            this.EgtBolumAd.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EgtBolumAd.Size = new System.Drawing.Size(192, 20);
            this.EgtBolumAd.TabIndex = 222;
            this.EgtBolumAd.Tag = "EgtBolumAd";
            //
            //labelControl41
            //
            this.labelControl41.Location = new System.Drawing.Point(11, 84);
            this.labelControl41.Name = "labelControl41";
            this.labelControl41.Size = new System.Drawing.Size(72, 13);
            this.labelControl41.TabIndex = 221;
            this.labelControl41.Text = "Eğitim Bölümü :";
            //
            //EgtFakulteAd
            //
            this.EgtFakulteAd.Location = new System.Drawing.Point(93, 59);
            this.EgtFakulteAd.MenuManager = this.BarMenu;
            this.EgtFakulteAd.Name = "EgtFakulteAd";
            this.EgtFakulteAd.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EgtFakulteAd.Size = new System.Drawing.Size(192, 20);
            this.EgtFakulteAd.TabIndex = 220;
            this.EgtFakulteAd.Tag = "EgtFakulteAd";
            //
            //labelControl40
            //
            this.labelControl40.Location = new System.Drawing.Point(11, 62);
            this.labelControl40.Name = "labelControl40";
            this.labelControl40.Size = new System.Drawing.Size(80, 13);
            this.labelControl40.TabIndex = 219;
            this.labelControl40.Text = "Eğitim Fakültesi :";
            //
            //BitMezuniyetYil
            //
            this.BitMezuniyetYil.Location = new System.Drawing.Point(185, 37);
            this.BitMezuniyetYil.MenuManager = this.BarMenu;
            this.BitMezuniyetYil.Name = "BitMezuniyetYil";
            this.BitMezuniyetYil.Size = new System.Drawing.Size(100, 20);
            this.BitMezuniyetYil.TabIndex = 218;
            //
            //EgtBitYil
            //
            this.EgtBitYil.Location = new System.Drawing.Point(93, 37);
            this.EgtBitYil.MenuManager = this.BarMenu;
            this.EgtBitYil.Name = "EgtBitYil";
            this.EgtBitYil.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EgtBitYil.Size = new System.Drawing.Size(86, 20);
            this.EgtBitYil.TabIndex = 217;
            //
            //labelControl39
            //
            this.labelControl39.Location = new System.Drawing.Point(11, 40);
            this.labelControl39.Name = "labelControl39";
            this.labelControl39.Size = new System.Drawing.Size(71, 13);
            this.labelControl39.TabIndex = 216;
            this.labelControl39.Text = "Mezuniyet Yılı :";
            //
            //labelControl38
            //
            this.labelControl38.Location = new System.Drawing.Point(11, 18);
            this.labelControl38.Name = "labelControl38";
            this.labelControl38.Size = new System.Drawing.Size(75, 13);
            this.labelControl38.TabIndex = 215;
            this.labelControl38.Text = "Eğitim Durumu :";
            //
            //EgtDurumId
            //
            this.EgtDurumId.EditValue = "";
            this.EgtDurumId.Location = new System.Drawing.Point(93, 15);
            this.EgtDurumId.Name = "EgtDurumId";
            this.EgtDurumId.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.EgtDurumId.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.EgtDurumId.Properties.DisplayMember = "EgtDurumAd";
            this.EgtDurumId.Properties.DropDownRows = 15;
            this.EgtDurumId.Properties.PopupFormSize = new System.Drawing.Size(300, 400);
            this.EgtDurumId.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.EgtDurumId.Properties.ValueMember = "EgtDurumID";
            this.EgtDurumId.Size = new System.Drawing.Size(192, 20);
            this.EgtDurumId.TabIndex = 214;
            this.EgtDurumId.Tag = "EgtDurumID";
            this.EgtDurumId.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand;
            this.EgtDurumId.ToolTipTitle = "Sağ Tuşa Tıklayarak Aktif Değer Olarak Ayarlayabilirsiniz";
            //
            //TabKategoriler
            //
            this.TabKategoriler.Controls.Add(this.tableLayoutPanel5);
            this.TabKategoriler.Name = "TabKategoriler";
            this.TabKategoriler.Size = new System.Drawing.Size(993, 144);
            this.TabKategoriler.Text = "KATEGORİLER";
            //
            //tableLayoutPanel5
            //
            this.tableLayoutPanel5.ColumnCount = 1;
            this.tableLayoutPanel5.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel5.Controls.Add(this.listBoxGrupSecim, 0, 1);
            this.tableLayoutPanel5.Controls.Add(this.panel5, 0, 0);
            this.tableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel5.Location = new System.Drawing.Point(0, 0);
            this.tableLayoutPanel5.Name = "tableLayoutPanel5";
            this.tableLayoutPanel5.RowCount = 2;
            this.tableLayoutPanel5.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel5.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 99F));
            this.tableLayoutPanel5.Size = new System.Drawing.Size(993, 144);
            this.tableLayoutPanel5.TabIndex = 145;
            //
            //listBoxGrupSecim
            //
            this.listBoxGrupSecim.Dock = System.Windows.Forms.DockStyle.Fill;
            this.listBoxGrupSecim.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned;
            this.listBoxGrupSecim.Location = new System.Drawing.Point(3, 48);
            this.listBoxGrupSecim.MultiColumn = true;
            this.listBoxGrupSecim.Name = "listBoxGrupSecim";
            this.listBoxGrupSecim.SelectionMode = System.Windows.Forms.SelectionMode.None;
            this.listBoxGrupSecim.Size = new System.Drawing.Size(987, 93);
            this.listBoxGrupSecim.TabIndex = 117;
            //
            //panel5
            //
            this.panel5.Controls.Add(this.labelControl78);
            this.panel5.Controls.Add(this.KategoriKriterTip);
            this.panel5.Controls.Add(this.CmdKategoriSecim);
            this.panel5.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel5.Location = new System.Drawing.Point(3, 3);
            this.panel5.Name = "panel5";
            this.panel5.Size = new System.Drawing.Size(987, 39);
            this.panel5.TabIndex = 116;
            //
            //labelControl78
            //
            this.labelControl78.Location = new System.Drawing.Point(134, 8);
            this.labelControl78.Name = "labelControl78";
            this.labelControl78.Size = new System.Drawing.Size(50, 13);
            this.labelControl78.TabIndex = 11;
            this.labelControl78.Text = "Kriter tipi :";
            //
            //KategoriKriterTip
            //
            this.KategoriKriterTip.EditValue = "Or";
            this.KategoriKriterTip.Location = new System.Drawing.Point(187, 3);
            this.KategoriKriterTip.Name = "KategoriKriterTip";
            this.KategoriKriterTip.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.RadioGroupItem[] {
            new DevExpress.XtraEditors.Controls.RadioGroupItem("Or", "Or"),
            new DevExpress.XtraEditors.Controls.RadioGroupItem("And", "And")});
            this.KategoriKriterTip.Size = new System.Drawing.Size(100, 23);
            this.KategoriKriterTip.TabIndex = 10;
            //
            //CmdKategoriSecim
            //
            this.CmdKategoriSecim.Appearance.Font = new System.Drawing.Font("Tahoma", 7.75F, System.Drawing.FontStyle.Bold);
            this.CmdKategoriSecim.Appearance.Options.UseFont = true;
            this.CmdKategoriSecim.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdKategoriSecim.Dock = System.Windows.Forms.DockStyle.Left;
            this.CmdKategoriSecim.Location = new System.Drawing.Point(0, 0);
            this.CmdKategoriSecim.Name = "CmdKategoriSecim";
            this.CmdKategoriSecim.Size = new System.Drawing.Size(111, 39);
            this.CmdKategoriSecim.TabIndex = 9;
            this.CmdKategoriSecim.Text = "Kategori seçim";
            this.CmdKategoriSecim.Click += new System.EventHandler(this.CmdKategoriSecim_Click);
            //
            //panel4
            //
            this.panel4.Controls.Add(this.CmdGridFiltre);
            this.panel4.Controls.Add(this.CmdAlanEkleCikar);
            this.panel4.Controls.Add(this.CmdTumunuSec);
            this.panel4.Controls.Add(this.CmdSecimleriKaldir);
            this.panel4.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel4.Location = new System.Drawing.Point(3, 181);
            this.panel4.Name = "panel4";
            this.panel4.Size = new System.Drawing.Size(999, 24);
            this.panel4.TabIndex = 120;
            //
            //CmdGridFiltre
            //
            this.CmdGridFiltre.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdGridFiltre.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdGridFiltre.ImageIndex = 3;
            this.CmdGridFiltre.ImageList = this.Img16x16;
            this.CmdGridFiltre.Location = new System.Drawing.Point(671, 1);
            this.CmdGridFiltre.Name = "CmdGridFiltre";
            this.CmdGridFiltre.Size = new System.Drawing.Size(27, 23);
            this.CmdGridFiltre.TabIndex = 122;
            this.CmdGridFiltre.ToolTip = "Grid Filtre";
            this.CmdGridFiltre.Click += new System.EventHandler(this.CmdGridFiltre_Click);
            //
            //Img16x16
            //
            this.Img16x16.ImageStream = ((DevExpress.Utils.ImageCollectionStreamer)(resources.GetObject("Img16x16.ImageStream")));
            this.Img16x16.Images.SetKeyName(0, "play.png");
            this.Img16x16.Images.SetKeyName(1, "stop.png");
            this.Img16x16.Images.SetKeyName(2, "apps.png");
            this.Img16x16.Images.SetKeyName(3, "folder_find.png");
            //
            //CmdAlanEkleCikar
            //
            this.CmdAlanEkleCikar.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdAlanEkleCikar.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdAlanEkleCikar.ImageIndex = 2;
            this.CmdAlanEkleCikar.ImageList = this.Img16x16;
            this.CmdAlanEkleCikar.Location = new System.Drawing.Point(643, 1);
            this.CmdAlanEkleCikar.Name = "CmdAlanEkleCikar";
            this.CmdAlanEkleCikar.Size = new System.Drawing.Size(27, 23);
            this.CmdAlanEkleCikar.TabIndex = 121;
            this.CmdAlanEkleCikar.ToolTip = "Alan / Ekle Çıkar";
            this.CmdAlanEkleCikar.Click += new System.EventHandler(this.CmdAlanEkleCikar_Click);
            //
            //CmdTumunuSec
            //
            this.CmdTumunuSec.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.CmdTumunuSec.Appearance.Options.UseFont = true;
            this.CmdTumunuSec.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdTumunuSec.ImageIndex = 0;
            this.CmdTumunuSec.ImageList = this.Img16x16;
            this.CmdTumunuSec.Location = new System.Drawing.Point(3, 1);
            this.CmdTumunuSec.Name = "CmdTumunuSec";
            this.CmdTumunuSec.Size = new System.Drawing.Size(98, 23);
            this.CmdTumunuSec.TabIndex = 114;
            this.CmdTumunuSec.Text = "Tümünü Seç";
            this.CmdTumunuSec.Click += new System.EventHandler(this.CmdTumunuSec_Click);
            //
            //CmdSecimleriKaldir
            //
            this.CmdSecimleriKaldir.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdSecimleriKaldir.ImageIndex = 1;
            this.CmdSecimleriKaldir.ImageList = this.Img16x16;
            this.CmdSecimleriKaldir.Location = new System.Drawing.Point(107, 1);
            this.CmdSecimleriKaldir.Name = "CmdSecimleriKaldir";
            this.CmdSecimleriKaldir.Size = new System.Drawing.Size(102, 23);
            this.CmdSecimleriKaldir.TabIndex = 120;
            this.CmdSecimleriKaldir.Text = "Seçimleri kaldır";
            this.CmdSecimleriKaldir.Click += new System.EventHandler(this.CmdSecimleriKaldir_Click);
            //
            //panel2
            //
            this.panel2.Controls.Add(this.tableLayoutPanel2);
            this.panel2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel2.Location = new System.Drawing.Point(3, 217);
            this.panel2.Name = "panel2";
            this.panel2.Size = new System.Drawing.Size(1005, 446);
            this.panel2.TabIndex = 2;
            //
            //tableLayoutPanel2
            //
            this.tableLayoutPanel2.ColumnCount = 2;
            this.tableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 303F));
            this.tableLayoutPanel2.Controls.Add(this.gridSecimler, 1, 0);
            this.tableLayoutPanel2.Controls.Add(this.gridUyeListe, 0, 0);
            this.tableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel2.Location = new System.Drawing.Point(0, 0);
            this.tableLayoutPanel2.Name = "tableLayoutPanel2";
            this.tableLayoutPanel2.RowCount = 1;
            this.tableLayoutPanel2.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel2.Size = new System.Drawing.Size(1005, 446);
            this.tableLayoutPanel2.TabIndex = 0;
            //
            //gridSecimler
            //
            this.gridSecimler.Cursor = System.Windows.Forms.Cursors.Default;
            this.gridSecimler.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gridSecimler.Location = new System.Drawing.Point(705, 3);
            this.gridSecimler.MainView = this.gridView2;
            this.gridSecimler.Name = "gridSecimler";
            this.gridSecimler.Size = new System.Drawing.Size(297, 440);
            this.gridSecimler.TabIndex = 1;
            this.gridSecimler.ViewCollection.AddRange(new DevExpress.XtraGrid.Views.Base.BaseView[] {
            this.gridView2});
            //
            //gridView2
            //
            this.gridView2.ColumnPanelRowHeight = 40;
            this.gridView2.Columns.AddRange(new DevExpress.XtraGrid.Columns.GridColumn[] {
            this.gridColumn1,
            this.gridColumn3,
            this.colIsim});
            styleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(224)))), ((int)(((byte)(192)))));
            styleFormatCondition1.Appearance.Options.UseBackColor = true;
            styleFormatCondition1.ApplyToRow = true;
            styleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal;
            styleFormatCondition1.Value1 = 1;
            this.gridView2.FormatConditions.AddRange(new DevExpress.XtraGrid.StyleFormatCondition[] {
            styleFormatCondition1});
            this.gridView2.GridControl = this.gridSecimler;
            this.gridView2.GroupPanelText = "İstemiş Olduğunuz Kritere Göre Gruplandırma Yapabilirsiniz...";
            this.gridView2.Name = "gridView2";
            this.gridView2.OptionsBehavior.AllowIncrementalSearch = true;
            this.gridView2.OptionsFilter.AllowColumnMRUFilterList = false;
            this.gridView2.OptionsFilter.AllowFilterEditor = false;
            this.gridView2.OptionsFilter.AllowMRUFilterList = false;
            this.gridView2.OptionsView.ShowFooter = true;
            this.gridView2.OptionsView.ShowGroupPanel = false;
            this.gridView2.OptionsView.ShowIndicator = false;
            this.gridView2.SortInfo.AddRange(new DevExpress.XtraGrid.Columns.GridColumnSortInfo[] {
            new DevExpress.XtraGrid.Columns.GridColumnSortInfo(this.gridColumn3, DevExpress.Data.ColumnSortOrder.Ascending)});
            //
            //gridColumn1
            //
            this.gridColumn1.AppearanceHeader.Options.UseTextOptions = true;
            this.gridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.gridColumn1.Caption = "Id";
            this.gridColumn1.DisplayFormat.FormatString = "n0";
            this.gridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.gridColumn1.FieldName = "UyeID";
            this.gridColumn1.Name = "gridColumn1";
            this.gridColumn1.OptionsColumn.AllowEdit = false;
            this.gridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.Integer;
            //
            //gridColumn3
            //
            this.gridColumn3.AppearanceHeader.Options.UseTextOptions = true;
            this.gridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.gridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.gridColumn3.Caption = "ÜYE NO";
            this.gridColumn3.FieldName = "UyeNo";
            this.gridColumn3.Name = "gridColumn3";
            this.gridColumn3.OptionsColumn.AllowEdit = false;
            this.gridColumn3.Summary.AddRange(new DevExpress.XtraGrid.GridSummaryItem[] {
            new DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Üye No", "{0:N0}")});
            this.gridColumn3.Visible = true;
            this.gridColumn3.VisibleIndex = 0;
            this.gridColumn3.Width = 55;
            //
            //colIsim
            //
            this.colIsim.AppearanceHeader.Options.UseTextOptions = true;
            this.colIsim.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIsim.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIsim.Caption = "ADI ve SOYADI";
            this.colIsim.FieldName = "Isim";
            this.colIsim.Name = "colIsim";
            this.colIsim.OptionsColumn.AllowEdit = false;
            this.colIsim.Visible = true;
            this.colIsim.VisibleIndex = 1;
            this.colIsim.Width = 240;
            //
            //gridUyeListe
            //
            this.gridUyeListe.Cursor = System.Windows.Forms.Cursors.Hand;
            this.gridUyeListe.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gridUyeListe.Location = new System.Drawing.Point(3, 3);
            this.gridUyeListe.MainView = this.gridView1;
            this.gridUyeListe.Name = "gridUyeListe";
            this.gridUyeListe.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {
            this.ChSecim});
            this.gridUyeListe.Size = new System.Drawing.Size(696, 440);
            this.gridUyeListe.TabIndex = 0;
            this.gridUyeListe.ViewCollection.AddRange(new DevExpress.XtraGrid.Views.Base.BaseView[] {
            this.gridView1});
            //
            //gridView1
            //
            this.gridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(184)))), ((int)(((byte)(199)))), ((int)(((byte)(146)))));
            this.gridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical;
            this.gridView1.Appearance.ColumnFilterButton.Options.UseBackColor = true;
            this.gridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = true;
            this.gridView1.Appearance.ColumnFilterButton.Options.UseFont = true;
            this.gridView1.Appearance.ColumnFilterButton.Options.UseForeColor = true;
            this.gridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(254)))), ((int)(((byte)(255)))), ((int)(((byte)(244)))));
            this.gridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(213)))), ((int)(((byte)(222)))), ((int)(((byte)(183)))));
            this.gridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(254)))), ((int)(((byte)(255)))), ((int)(((byte)(244)))));
            this.gridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical;
            this.gridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = true;
            this.gridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = true;
            this.gridView1.Appearance.ColumnFilterButtonActive.Options.UseFont = true;
            this.gridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = true;
            this.gridView1.Appearance.Empty.BackColor = System.Drawing.Color.White;
            this.gridView1.Appearance.Empty.Options.UseBackColor = true;
            this.gridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.EvenRow.Options.UseBackColor = true;
            this.gridView1.Appearance.EvenRow.Options.UseForeColor = true;
            this.gridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(184)))), ((int)(((byte)(199)))), ((int)(((byte)(146)))));
            this.gridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical;
            this.gridView1.Appearance.FilterCloseButton.Options.UseBackColor = true;
            this.gridView1.Appearance.FilterCloseButton.Options.UseBorderColor = true;
            this.gridView1.Appearance.FilterCloseButton.Options.UseForeColor = true;
            this.gridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(139)))), ((int)(((byte)(158)))), ((int)(((byte)(126)))));
            this.gridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White;
            this.gridView1.Appearance.FilterPanel.Options.UseBackColor = true;
            this.gridView1.Appearance.FilterPanel.Options.UseForeColor = true;
            this.gridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(96)))), ((int)(((byte)(128)))), ((int)(((byte)(88)))));
            this.gridView1.Appearance.FixedLine.Options.UseBackColor = true;
            this.gridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.FocusedCell.Options.UseForeColor = true;
            this.gridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.FocusedRow.Options.UseForeColor = true;
            this.gridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(184)))), ((int)(((byte)(199)))), ((int)(((byte)(146)))));
            this.gridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical;
            this.gridView1.Appearance.FooterPanel.Options.UseBackColor = true;
            this.gridView1.Appearance.FooterPanel.Options.UseBorderColor = true;
            this.gridView1.Appearance.FooterPanel.Options.UseForeColor = true;
            this.gridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(223)))), ((int)(((byte)(230)))), ((int)(((byte)(195)))));
            this.gridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(223)))), ((int)(((byte)(230)))), ((int)(((byte)(195)))));
            this.gridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.GroupButton.Options.UseBackColor = true;
            this.gridView1.Appearance.GroupButton.Options.UseBorderColor = true;
            this.gridView1.Appearance.GroupButton.Options.UseForeColor = true;
            this.gridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(223)))), ((int)(((byte)(230)))), ((int)(((byte)(195)))));
            this.gridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(223)))), ((int)(((byte)(230)))), ((int)(((byte)(195)))));
            this.gridView1.Appearance.GroupFooter.Font = new System.Drawing.Font("Tahoma", 8F, System.Drawing.FontStyle.Bold);
            this.gridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.GroupFooter.Options.UseBackColor = true;
            this.gridView1.Appearance.GroupFooter.Options.UseBorderColor = true;
            this.gridView1.Appearance.GroupFooter.Options.UseFont = true;
            this.gridView1.Appearance.GroupFooter.Options.UseForeColor = true;
            this.gridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(139)))), ((int)(((byte)(158)))), ((int)(((byte)(126)))));
            this.gridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.GroupPanel.Options.UseBackColor = true;
            this.gridView1.Appearance.GroupPanel.Options.UseForeColor = true;
            this.gridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(223)))), ((int)(((byte)(230)))), ((int)(((byte)(195)))));
            this.gridView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(223)))), ((int)(((byte)(230)))), ((int)(((byte)(195)))));
            this.gridView1.Appearance.GroupRow.Font = new System.Drawing.Font("Tahoma", 8F, System.Drawing.FontStyle.Bold);
            this.gridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.GroupRow.Options.UseBackColor = true;
            this.gridView1.Appearance.GroupRow.Options.UseBorderColor = true;
            this.gridView1.Appearance.GroupRow.Options.UseFont = true;
            this.gridView1.Appearance.GroupRow.Options.UseForeColor = true;
            this.gridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(184)))), ((int)(((byte)(199)))), ((int)(((byte)(146)))));
            this.gridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(244)))), ((int)(((byte)(247)))), ((int)(((byte)(222)))));
            this.gridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical;
            this.gridView1.Appearance.HeaderPanel.Options.UseBackColor = true;
            this.gridView1.Appearance.HeaderPanel.Options.UseBorderColor = true;
            this.gridView1.Appearance.HeaderPanel.Options.UseForeColor = true;
            this.gridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical;
            this.gridView1.Appearance.HideSelectionRow.Options.UseForeColor = true;
            this.gridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(136)))), ((int)(((byte)(168)))), ((int)(((byte)(128)))));
            this.gridView1.Appearance.HorzLine.Options.UseBackColor = true;
            this.gridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(252)))), ((int)(((byte)(253)))), ((int)(((byte)(247)))));
            this.gridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(147)))), ((int)(((byte)(160)))), ((int)(((byte)(112)))));
            this.gridView1.Appearance.Preview.Options.UseBackColor = true;
            this.gridView1.Appearance.Preview.Options.UseForeColor = true;
            this.gridView1.Appearance.Row.BackColor = System.Drawing.Color.White;
            this.gridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black;
            this.gridView1.Appearance.Row.Options.UseBackColor = true;
            this.gridView1.Appearance.Row.Options.UseForeColor = true;
            this.gridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White;
            this.gridView1.Appearance.RowSeparator.Options.UseBackColor = true;
            this.gridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(166)))), ((int)(((byte)(178)))), ((int)(((byte)(133)))));
            this.gridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White;
            this.gridView1.Appearance.SelectedRow.Options.UseBackColor = true;
            this.gridView1.Appearance.SelectedRow.Options.UseForeColor = true;
            this.gridView1.Appearance.TopNewRow.BackColor = System.Drawing.Color.White;
            this.gridView1.Appearance.TopNewRow.Options.UseBackColor = true;
            this.gridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(136)))), ((int)(((byte)(160)))), ((int)(((byte)(188)))));
            this.gridView1.Appearance.VertLine.Options.UseBackColor = true;
            this.gridView1.ColumnPanelRowHeight = 40;
            this.gridView1.Columns.AddRange(new DevExpress.XtraGrid.Columns.GridColumn[] {
            this.colUyeID,
            this.colUyeNo,
            this.colUyelikTarih,
            this.colAd,
            this.colSoyad,
            this.colOncekiSoyadi,
            this.colTcKimlikNo,
            this.colFirmaAd,
            this.colEvTelefon,
            this.colIsTelefon,
            this.colCepTelefon,
            this.colEMailAdres,
            this.colFaksTelefon,
            this.colWebSayfa,
            this.colBabaAd,
            this.colAnaAd,
            this.colCinsiyet,
            this.colKanGrubu,
            this.colUyeDurumTarih,
            this.colIrtibatAdresi,
            this.colEvAdres,
            this.colEvAdresiIl,
            this.colEvAdresiIlce,
            this.colEvAdresiSemt,
            this.colEvPostaKod,
            this.colIsAdres,
            this.colIsAdresiIl,
            this.colIsAdresiIlce,
            this.colIsAdresiSemt,
            this.colIsPostaKod,
            this.colDogumYeri,
            this.colDogumTarih,
            this.colYas,
            this.colMedeniHali,
            this.colMeslek,
            this.colAskerlikDurum,
            this.colEhliyet,
            this.colAkademikKariyer,
            this.colKararNo,
            this.colKararSayfaNo,
            this.colUyeGorevAd,
            this.colUyeGrupAd,
            this.colUyeDurumAd,
            this.colFirmaGorev,
            this.colUBorc,
            this.colUOdenen,
            this.colUBakiye,
            this.colOzelAlan1,
            this.colOzelAlan2,
            this.colOzelAlan3,
            this.colOzelAlan4,
            this.colOzelAlan5,
            this.colOzelAlan6,
            this.colOzelAlan7,
            this.colOzelAlan8,
            this.colOzelAlan9,
            this.colOzelAlan10,
            this.colSubeAd,
            this.colDernekAd,
            this.colReferansUye,
            this.colYerlesimYer,
            this.colUyelikGunSayi,
            this.colCalistigiKurum,
            this.colUyeDurumAyrilmaNedeni,
            this.colUyeDurumNedeni,
            this.colSektoru,
            this.colKararTarih,
            this.colReferansUye2,
            this.colReferansUye3,
            this.colAdSoyad,
            this.colOzelAlan11,
            this.colOzelAlan12,
            this.colOzelAlan13,
            this.colOzelAlan14,
            this.colOzelAlan15,
            this.colOzelAlanTarih1,
            this.colOzelAlanTarih2,
            this.colOzelAlanTarih3,
            this.colEgitimDurum,
            this.colEgtFakulteAd,
            this.colMezunOlduguBolum,
            this.colMezunOlduguOkul,
            this.gridMezuniyetYil,
            this.colUyeDurumID,
            this.colBirlesmisKategori,
            this.colSecim,
            this.Isim});
            this.gridView1.GridControl = this.gridUyeListe;
            this.gridView1.GroupSummary.AddRange(new DevExpress.XtraGrid.GridSummaryItem[] {
            new DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "UyeNo", this.colUyeNo, "{0:N0} "),
            new DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UBorc", this.colUBorc, "{0:N2} "),
            new DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UOdenen", this.colUOdenen, "{0:N2} "),
            new DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UBakiye", this.colUBakiye, "{0:N2} ")});
            this.gridView1.Name = "gridView1";
            this.gridView1.OptionsBehavior.AllowIncrementalSearch = true;
            this.gridView1.OptionsSelection.MultiSelect = true;
            this.gridView1.OptionsView.ColumnAutoWidth = false;
            this.gridView1.OptionsView.EnableAppearanceEvenRow = true;
            this.gridView1.OptionsView.ShowFooter = true;
            this.gridView1.OptionsView.ShowGroupPanel = false;
            this.gridView1.OptionsView.ShowIndicator = false;
            this.gridView1.SortInfo.AddRange(new DevExpress.XtraGrid.Columns.GridColumnSortInfo[] {
            new DevExpress.XtraGrid.Columns.GridColumnSortInfo(this.colUyeNo, DevExpress.Data.ColumnSortOrder.Ascending)});
            this.gridView1.ColumnPositionChanged += new System.EventHandler(this.gridView1_ColumnPositionChanged);
            this.gridView1.CellValueChanging += new DevExpress.XtraGrid.Views.Base.CellValueChangedEventHandler(this.gridView1_CellValueChanging);
            this.gridView1.MouseDown += new System.Windows.Forms.MouseEventHandler(this.gridView1_MouseDown);
            //
            //colUyeID
            //
            this.colUyeID.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeID.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeID.Caption = "UyeID";
            this.colUyeID.DisplayFormat.FormatString = "n0";
            this.colUyeID.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.colUyeID.FieldName = "UyeID";
            this.colUyeID.Name = "colUyeID";
            this.colUyeID.OptionsColumn.AllowEdit = false;
            this.colUyeID.UnboundType = DevExpress.Data.UnboundColumnType.Integer;
            //
            //colUyeNo
            //
            this.colUyeNo.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeNo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeNo.Caption = "Üye No";
            this.colUyeNo.FieldName = "UyeNo";
            this.colUyeNo.Name = "colUyeNo";
            this.colUyeNo.OptionsColumn.AllowEdit = false;
            this.colUyeNo.Summary.AddRange(new DevExpress.XtraGrid.GridSummaryItem[] {
            new DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Üye No", "{0:N0}")});
            this.colUyeNo.Visible = true;
            this.colUyeNo.VisibleIndex = 1;
            this.colUyeNo.Width = 59;
            //
            //colUyelikTarih
            //
            this.colUyelikTarih.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyelikTarih.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyelikTarih.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyelikTarih.Caption = "Giriş Tarihi";
            this.colUyelikTarih.FieldName = "UyelikTarih";
            this.colUyelikTarih.Name = "colUyelikTarih";
            this.colUyelikTarih.OptionsColumn.AllowEdit = false;
            this.colUyelikTarih.Width = 66;
            //
            //colAd
            //
            this.colAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colAd.Caption = "Adı";
            this.colAd.FieldName = "Ad";
            this.colAd.Name = "colAd";
            this.colAd.OptionsColumn.AllowEdit = false;
            this.colAd.Visible = true;
            this.colAd.VisibleIndex = 2;
            this.colAd.Width = 91;
            //
            //colSoyad
            //
            this.colSoyad.AppearanceHeader.Options.UseTextOptions = true;
            this.colSoyad.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colSoyad.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colSoyad.Caption = "Soyadı";
            this.colSoyad.FieldName = "Soyad";
            this.colSoyad.Name = "colSoyad";
            this.colSoyad.OptionsColumn.AllowEdit = false;
            this.colSoyad.Visible = true;
            this.colSoyad.VisibleIndex = 3;
            //
            //colOncekiSoyadi
            //
            this.colOncekiSoyadi.AppearanceHeader.Options.UseTextOptions = true;
            this.colOncekiSoyadi.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOncekiSoyadi.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOncekiSoyadi.Caption = "Önceki Soyadı";
            this.colOncekiSoyadi.FieldName = "OncekiSoyadi";
            this.colOncekiSoyadi.Name = "colOncekiSoyadi";
            this.colOncekiSoyadi.OptionsColumn.AllowEdit = false;
            this.colOncekiSoyadi.Width = 84;
            //
            //colTcKimlikNo
            //
            this.colTcKimlikNo.AppearanceHeader.Options.UseTextOptions = true;
            this.colTcKimlikNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colTcKimlikNo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colTcKimlikNo.Caption = "T.C. Kimlik No";
            this.colTcKimlikNo.FieldName = "TcKimlikNo";
            this.colTcKimlikNo.Name = "colTcKimlikNo";
            this.colTcKimlikNo.OptionsColumn.AllowEdit = false;
            this.colTcKimlikNo.Visible = true;
            this.colTcKimlikNo.VisibleIndex = 5;
            //
            //colFirmaAd
            //
            this.colFirmaAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colFirmaAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colFirmaAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colFirmaAd.Caption = "Firma Adı";
            this.colFirmaAd.FieldName = "FirmaAd";
            this.colFirmaAd.Name = "colFirmaAd";
            this.colFirmaAd.OptionsColumn.AllowEdit = false;
            this.colFirmaAd.Visible = true;
            this.colFirmaAd.VisibleIndex = 6;
            this.colFirmaAd.Width = 150;
            //
            //colEvTelefon
            //
            this.colEvTelefon.AppearanceHeader.Options.UseTextOptions = true;
            this.colEvTelefon.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEvTelefon.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEvTelefon.Caption = "Ev Telefon";
            this.colEvTelefon.FieldName = "EvTelefon";
            this.colEvTelefon.Name = "colEvTelefon";
            this.colEvTelefon.OptionsColumn.AllowEdit = false;
            this.colEvTelefon.Visible = true;
            this.colEvTelefon.VisibleIndex = 16;
            //
            //colIsTelefon
            //
            this.colIsTelefon.AppearanceHeader.Options.UseTextOptions = true;
            this.colIsTelefon.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIsTelefon.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIsTelefon.Caption = "İş Telefon";
            this.colIsTelefon.FieldName = "IsTelefon";
            this.colIsTelefon.Name = "colIsTelefon";
            this.colIsTelefon.OptionsColumn.AllowEdit = false;
            this.colIsTelefon.Visible = true;
            this.colIsTelefon.VisibleIndex = 15;
            this.colIsTelefon.Width = 72;
            //
            //colCepTelefon
            //
            this.colCepTelefon.AppearanceHeader.Options.UseTextOptions = true;
            this.colCepTelefon.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colCepTelefon.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colCepTelefon.Caption = "Cep Telefonu";
            this.colCepTelefon.FieldName = "CepTelefon";
            this.colCepTelefon.Name = "colCepTelefon";
            this.colCepTelefon.OptionsColumn.AllowEdit = false;
            this.colCepTelefon.Visible = true;
            this.colCepTelefon.VisibleIndex = 11;
            //
            //colEMailAdres
            //
            this.colEMailAdres.AppearanceHeader.Options.UseTextOptions = true;
            this.colEMailAdres.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEMailAdres.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEMailAdres.Caption = "EMail Adres";
            this.colEMailAdres.FieldName = "EMailAdres";
            this.colEMailAdres.Name = "colEMailAdres";
            this.colEMailAdres.OptionsColumn.AllowEdit = false;
            this.colEMailAdres.Visible = true;
            this.colEMailAdres.VisibleIndex = 18;
            this.colEMailAdres.Width = 72;
            //
            //colFaksTelefon
            //
            this.colFaksTelefon.AppearanceHeader.Options.UseTextOptions = true;
            this.colFaksTelefon.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colFaksTelefon.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colFaksTelefon.Caption = "Faks Telefon";
            this.colFaksTelefon.FieldName = "FaksTelefon";
            this.colFaksTelefon.Name = "colFaksTelefon";
            this.colFaksTelefon.OptionsColumn.AllowEdit = false;
            this.colFaksTelefon.Visible = true;
            this.colFaksTelefon.VisibleIndex = 17;
            this.colFaksTelefon.Width = 73;
            //
            //colWebSayfa
            //
            this.colWebSayfa.AppearanceHeader.Options.UseTextOptions = true;
            this.colWebSayfa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colWebSayfa.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colWebSayfa.Caption = "Web Sayfa";
            this.colWebSayfa.FieldName = "WebSayfa";
            this.colWebSayfa.Name = "colWebSayfa";
            this.colWebSayfa.OptionsColumn.AllowEdit = false;
            //
            //colBabaAd
            //
            this.colBabaAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colBabaAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colBabaAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colBabaAd.Caption = "Baba Adı";
            this.colBabaAd.FieldName = "BabaAd";
            this.colBabaAd.Name = "colBabaAd";
            this.colBabaAd.OptionsColumn.AllowEdit = false;
            this.colBabaAd.Visible = true;
            this.colBabaAd.VisibleIndex = 4;
            //
            //colAnaAd
            //
            this.colAnaAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colAnaAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colAnaAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colAnaAd.Caption = "Ana Adı";
            this.colAnaAd.FieldName = "AnaAd";
            this.colAnaAd.Name = "colAnaAd";
            this.colAnaAd.OptionsColumn.AllowEdit = false;
            //
            //colCinsiyet
            //
            this.colCinsiyet.AppearanceHeader.Options.UseTextOptions = true;
            this.colCinsiyet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colCinsiyet.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colCinsiyet.Caption = "Cinsiyet";
            this.colCinsiyet.FieldName = "Cinsiyet";
            this.colCinsiyet.Name = "colCinsiyet";
            this.colCinsiyet.OptionsColumn.AllowEdit = false;
            //
            //colKanGrubu
            //
            this.colKanGrubu.AppearanceHeader.Options.UseTextOptions = true;
            this.colKanGrubu.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colKanGrubu.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colKanGrubu.Caption = "Kan Grubu";
            this.colKanGrubu.FieldName = "KanGrubu";
            this.colKanGrubu.Name = "colKanGrubu";
            this.colKanGrubu.OptionsColumn.AllowEdit = false;
            //
            //colUyeDurumTarih
            //
            this.colUyeDurumTarih.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeDurumTarih.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeDurumTarih.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeDurumTarih.Caption = "Çıkış Tarihi";
            this.colUyeDurumTarih.FieldName = "UyeDurumTarih";
            this.colUyeDurumTarih.Name = "colUyeDurumTarih";
            this.colUyeDurumTarih.OptionsColumn.AllowEdit = false;
            //
            //colIrtibatAdresi
            //
            this.colIrtibatAdresi.AppearanceHeader.Options.UseTextOptions = true;
            this.colIrtibatAdresi.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIrtibatAdresi.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIrtibatAdresi.Caption = "İrtibat Adresi";
            this.colIrtibatAdresi.FieldName = "IrtibatAdresi";
            this.colIrtibatAdresi.Name = "colIrtibatAdresi";
            this.colIrtibatAdresi.OptionsColumn.AllowEdit = false;
            //
            //colEvAdres
            //
            this.colEvAdres.AppearanceHeader.Options.UseTextOptions = true;
            this.colEvAdres.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEvAdres.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEvAdres.Caption = "Ev Adresi";
            this.colEvAdres.FieldName = "EvAdres";
            this.colEvAdres.Name = "colEvAdres";
            this.colEvAdres.OptionsColumn.AllowEdit = false;
            //
            //colEvAdresiIl
            //
            this.colEvAdresiIl.AppearanceHeader.Options.UseTextOptions = true;
            this.colEvAdresiIl.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEvAdresiIl.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEvAdresiIl.Caption = "Ev Adresi Il";
            this.colEvAdresiIl.FieldName = "EvAdresiIl";
            this.colEvAdresiIl.Name = "colEvAdresiIl";
            this.colEvAdresiIl.OptionsColumn.AllowEdit = false;
            //
            //colEvAdresiIlce
            //
            this.colEvAdresiIlce.AppearanceHeader.Options.UseTextOptions = true;
            this.colEvAdresiIlce.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEvAdresiIlce.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEvAdresiIlce.Caption = "Ev Adresi İlçe";
            this.colEvAdresiIlce.FieldName = "EvAdresiIlce";
            this.colEvAdresiIlce.Name = "colEvAdresiIlce";
            this.colEvAdresiIlce.OptionsColumn.AllowEdit = false;
            //
            //colEvAdresiSemt
            //
            this.colEvAdresiSemt.AppearanceHeader.Options.UseTextOptions = true;
            this.colEvAdresiSemt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEvAdresiSemt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEvAdresiSemt.Caption = "Ev Adresi Semt";
            this.colEvAdresiSemt.FieldName = "EvAdresiSemt";
            this.colEvAdresiSemt.Name = "colEvAdresiSemt";
            //
            //colEvPostaKod
            //
            this.colEvPostaKod.AppearanceHeader.Options.UseTextOptions = true;
            this.colEvPostaKod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEvPostaKod.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEvPostaKod.Caption = "Ev Posta Kod";
            this.colEvPostaKod.FieldName = "EvPostaKod";
            this.colEvPostaKod.Name = "colEvPostaKod";
            this.colEvPostaKod.OptionsColumn.AllowEdit = false;
            //
            //colIsAdres
            //
            this.colIsAdres.AppearanceHeader.Options.UseTextOptions = true;
            this.colIsAdres.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIsAdres.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIsAdres.Caption = "İş Adres";
            this.colIsAdres.FieldName = "IsAdres";
            this.colIsAdres.Name = "colIsAdres";
            this.colIsAdres.OptionsColumn.AllowEdit = false;
            //
            //colIsAdresiIl
            //
            this.colIsAdresiIl.AppearanceHeader.Options.UseTextOptions = true;
            this.colIsAdresiIl.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIsAdresiIl.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIsAdresiIl.Caption = "İş Adresi İl";
            this.colIsAdresiIl.FieldName = "IsAdresiIl";
            this.colIsAdresiIl.Name = "colIsAdresiIl";
            this.colIsAdresiIl.OptionsColumn.AllowEdit = false;
            //
            //colIsAdresiIlce
            //
            this.colIsAdresiIlce.AppearanceHeader.Options.UseTextOptions = true;
            this.colIsAdresiIlce.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIsAdresiIlce.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIsAdresiIlce.Caption = "İş Adresi İlçe";
            this.colIsAdresiIlce.FieldName = "IsAdresiIlce";
            this.colIsAdresiIlce.Name = "colIsAdresiIlce";
            this.colIsAdresiIlce.OptionsColumn.AllowEdit = false;
            //
            //colIsAdresiSemt
            //
            this.colIsAdresiSemt.AppearanceHeader.Options.UseTextOptions = true;
            this.colIsAdresiSemt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIsAdresiSemt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIsAdresiSemt.Caption = "İş Adresi Semt";
            this.colIsAdresiSemt.FieldName = "IsAdresiSemt";
        }
    }
}
