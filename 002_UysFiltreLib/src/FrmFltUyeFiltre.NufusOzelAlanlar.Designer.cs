using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.Utils.Menu;
using DevExpress.XtraBars;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace UysFiltreLib
{
    partial class FrmFltUyeFiltre : Form
    {
        #region InitializeNufusOzelAlanlarTabs
        private void InitializeNufusOzelAlanlarTabs()
        {
            #region var

            var serializableAppearanceObject13 = new SerializableAppearanceObject();

            #endregion

            labelControl49.Location = new System.Drawing.Point(513, 57);
            labelControl49.Name = "labelControl49";
            labelControl49.Size = new System.Drawing.Size(33, 13);
            labelControl49.TabIndex = 146;
            labelControl49.Text = "Ölçek :";

            Sektoru.Location = new System.Drawing.Point(607, 31);
            Sektoru.MenuManager = BarMenu;
            Sektoru.Name = "Sektoru";
            Sektoru.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            Sektoru.Size = new System.Drawing.Size(377, 20);
            Sektoru.TabIndex = 145;
            Sektoru.Tag = "Sektoru";
            Sektoru.ButtonClick += Firma_ButtonClick;

            labelControl48.Location = new System.Drawing.Point(513, 34);
            labelControl48.Name = "labelControl48";
            labelControl48.Size = new System.Drawing.Size(65, 13);
            labelControl48.TabIndex = 144;
            labelControl48.Text = "Ana sektörü :";

            // 
            // tableLayoutPanel4
            // 
            tableLayoutPanel4.ColumnCount = 1;
            tableLayoutPanel4.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 499F));
            tableLayoutPanel4.Controls.Add(TreeSecimler, 0, 1);
            tableLayoutPanel4.Controls.Add(CmdSektorSec, 0, 0);
            tableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Left;
            tableLayoutPanel4.Location = new System.Drawing.Point(0, 0);
            tableLayoutPanel4.Margin = new System.Windows.Forms.Padding(0);
            tableLayoutPanel4.Name = "tableLayoutPanel4";
            tableLayoutPanel4.RowCount = 2;
            tableLayoutPanel4.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27F));
            tableLayoutPanel4.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 109F));
            tableLayoutPanel4.Size = new System.Drawing.Size(499, 144);
            tableLayoutPanel4.TabIndex = 143;

            TreeSecimler.Columns.AddRange(new DevExpress.XtraTreeList.Columns.TreeListColumn[] {colSecimSektorveyaUrun});
            TreeSecimler.Cursor = System.Windows.Forms.Cursors.Hand;
            TreeSecimler.Dock = System.Windows.Forms.DockStyle.Fill;
            TreeSecimler.KeyFieldName = "SektorId";
            TreeSecimler.Location = new System.Drawing.Point(3, 30);
            TreeSecimler.Name = "TreeSecimler";
            TreeSecimler.OptionsSelection.EnableAppearanceFocusedCell = false;
            TreeSecimler.OptionsView.ShowColumns = false;
            TreeSecimler.OptionsView.ShowIndicator = false;
            TreeSecimler.ParentFieldName = "ParentId";
            TreeSecimler.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {CmdSecimKaldir});
            TreeSecimler.Size = new System.Drawing.Size(493, 111);
            TreeSecimler.TabIndex = 9;

            colSecimSektorveyaUrun.AppearanceHeader.Options.UseTextOptions = true;
            colSecimSektorveyaUrun.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            colSecimSektorveyaUrun.Caption = "SEÇİLİ SEKTÖRLER veya ÜRÜNLER";
            colSecimSektorveyaUrun.FieldName = "SektorAd";
            colSecimSektorveyaUrun.Name = "colSecimSektorveyaUrun";
            colSecimSektorveyaUrun.OptionsColumn.AllowEdit = false;
            colSecimSektorveyaUrun.Visible = true;
            colSecimSektorveyaUrun.VisibleIndex = 0;
            colSecimSektorveyaUrun.Width = 622;

            CmdSecimKaldir.AutoHeight = false;
            CmdSecimKaldir.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Kaldır", -1, true, true, false, DevExpress.XtraEditors.ImageLocation.MiddleCenter, null, new KeyShortcut(System.Windows.Forms.Keys.None), serializableAppearanceObject13, "", null, null, true)});
            CmdSecimKaldir.Name = "CmdSecimKaldir";
            CmdSecimKaldir.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor;

            CmdSektorSec.Appearance.Font = new System.Drawing.Font("Tahoma", 7.75F, System.Drawing.FontStyle.Bold);
            CmdSektorSec.Appearance.Options.UseFont = true;
            CmdSektorSec.Cursor = System.Windows.Forms.Cursors.Hand;
            CmdSektorSec.Location = new System.Drawing.Point(3, 3);
            CmdSektorSec.Name = "CmdSektorSec";
            CmdSektorSec.Size = new System.Drawing.Size(169, 20);
            CmdSektorSec.TabIndex = 8;
            CmdSektorSec.Text = "Sektör veya Ürün Seçimi";
            CmdSektorSec.Click += CmdSektorSec_Click;


            CalistigiKurum.Location = new System.Drawing.Point(607, 9);
            CalistigiKurum.MenuManager = BarMenu;
            CalistigiKurum.Name = "CalistigiKurum";
            CalistigiKurum.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            CalistigiKurum.Size = new System.Drawing.Size(377, 20);
            CalistigiKurum.TabIndex = 122;
            CalistigiKurum.Tag = "CalistigiKurum";
            CalistigiKurum.ButtonClick += Firma_ButtonClick;


            labelControl15.Location = new System.Drawing.Point(513, 12);
            labelControl15.Name = "labelControl15";
            labelControl15.Size = new System.Drawing.Size(75, 13);
            labelControl15.TabIndex = 121;
            labelControl15.Text = "Çalıştığı kurum :";


            // 
            // TabNufusBilg
            // 
            TabNufusBilg.Controls.Add(BitYas);
            TabNufusBilg.Controls.Add(Yas);
            TabNufusBilg.Controls.Add(labelControl70);
            TabNufusBilg.Controls.Add(Uyrugu);
            TabNufusBilg.Controls.Add(labelControl69);
            TabNufusBilg.Controls.Add(Ehliyet);
            TabNufusBilg.Controls.Add(labelControl68);
            TabNufusBilg.Controls.Add(NfSiraNo);
            TabNufusBilg.Controls.Add(labelControl67);
            TabNufusBilg.Controls.Add(NfCuzdanNo);
            TabNufusBilg.Controls.Add(labelControl66);
            TabNufusBilg.Controls.Add(NfCuzdanVerilisNedeni);
            TabNufusBilg.Controls.Add(labelControl65);
            TabNufusBilg.Controls.Add(NfCuzdanVerildigiYer);
            TabNufusBilg.Controls.Add(labelControl64);
            TabNufusBilg.Controls.Add(NfKayitliMahalleKoy);
            TabNufusBilg.Controls.Add(labelControl63);
            TabNufusBilg.Controls.Add(NfKayitliIlce);
            TabNufusBilg.Controls.Add(labelControl62);
            TabNufusBilg.Controls.Add(NfKayitliIl);
            TabNufusBilg.Controls.Add(labelControl61);
            TabNufusBilg.Controls.Add(DogumYeri);
            TabNufusBilg.Controls.Add(labelControl60);
            TabNufusBilg.Controls.Add(AnaAd);
            TabNufusBilg.Controls.Add(labelControl59);
            TabNufusBilg.Controls.Add(BabaAd);
            TabNufusBilg.Controls.Add(labelControl58);
            TabNufusBilg.Controls.Add(AskerlikDurum);
            TabNufusBilg.Controls.Add(labelControl57);
            TabNufusBilg.Controls.Add(MedeniHali);
            TabNufusBilg.Controls.Add(labelControl56);
            TabNufusBilg.Controls.Add(KanGrubu);
            TabNufusBilg.Controls.Add(labelControl55);
            TabNufusBilg.Controls.Add(Cinsiyet);
            TabNufusBilg.Controls.Add(labelControl54);
            TabNufusBilg.Controls.Add(OncekiSoyadi);
            TabNufusBilg.Controls.Add(labelControl53);
            TabNufusBilg.Controls.Add(TcKimlikNo);
            TabNufusBilg.Controls.Add(labelControl52);
            TabNufusBilg.Name = "TabNufusBilg";
            TabNufusBilg.Size = new System.Drawing.Size(993, 144);
            TabNufusBilg.Text = "NÜFUS BİLGİLERİ";


            // 
            // BitYas
            // 
            BitYas.Location = new System.Drawing.Point(378, 71);
            BitYas.MenuManager = BarMenu;
            BitYas.Name = "BitYas";
            BitYas.Size = new System.Drawing.Size(65, 20);
            BitYas.TabIndex = 159;
            // 
            // Yas
            // 
            Yas.Location = new System.Drawing.Point(308, 71);
            Yas.MenuManager = BarMenu;
            Yas.Name = "Yas";
            Yas.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            Yas.Size = new System.Drawing.Size(67, 20);
            Yas.TabIndex = 158;
            // 
            // labelControl70
            // 
            labelControl70.Location = new System.Drawing.Point(278, 74);
            labelControl70.Name = "labelControl70";
            labelControl70.Size = new System.Drawing.Size(24, 13);
            labelControl70.TabIndex = 157;
            labelControl70.Text = "Yaş :";
            // 
            // Uyrugu
            // 
            Uyrugu.Location = new System.Drawing.Point(840, 116);
            Uyrugu.MenuManager = BarMenu;
            Uyrugu.Name = "Uyrugu";
            Uyrugu.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            Uyrugu.Size = new System.Drawing.Size(142, 20);
            Uyrugu.TabIndex = 156;
            Uyrugu.Tag = "Uyrugu";
            // 
            // labelControl69
            // 
            labelControl69.Location = new System.Drawing.Point(792, 119);
            labelControl69.Name = "labelControl69";
            labelControl69.Size = new System.Drawing.Size(42, 13);
            labelControl69.TabIndex = 155;
            labelControl69.Text = "Uyruğu :";
            // 
            // Ehliyet
            // 
            Ehliyet.Location = new System.Drawing.Point(840, 94);
            Ehliyet.MenuManager = BarMenu;
            Ehliyet.Name = "Ehliyet";
            Ehliyet.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            Ehliyet.Size = new System.Drawing.Size(142, 20);
            Ehliyet.TabIndex = 154;
            Ehliyet.Tag = "Ehliyet";
            // 
            // labelControl68
            // 
            labelControl68.Location = new System.Drawing.Point(776, 97);
            labelControl68.Name = "labelControl68";
            labelControl68.Size = new System.Drawing.Size(58, 13);
            labelControl68.TabIndex = 153;
            labelControl68.Text = "Ehliyet Tipi :";
            // 
            // NfSiraNo
            // 
            NfSiraNo.Location = new System.Drawing.Point(840, 71);
            NfSiraNo.MenuManager = BarMenu;
            NfSiraNo.Name = "NfSiraNo";
            NfSiraNo.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            NfSiraNo.Size = new System.Drawing.Size(142, 20);
            NfSiraNo.TabIndex = 152;
            NfSiraNo.Tag = "NfSiraNo";
            // 
            // labelControl67
            // 
            labelControl67.Location = new System.Drawing.Point(772, 74);
            labelControl67.Name = "labelControl67";
            labelControl67.Size = new System.Drawing.Size(62, 13);
            labelControl67.TabIndex = 151;
            labelControl67.Text = "Nf. Sıra No : ";
            // 
            // NfCuzdanNo
            // 
            NfCuzdanNo.Location = new System.Drawing.Point(840, 49);
            NfCuzdanNo.MenuManager = BarMenu;
            NfCuzdanNo.Name = "NfCuzdanNo";
            NfCuzdanNo.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            NfCuzdanNo.Size = new System.Drawing.Size(142, 20);
            NfCuzdanNo.TabIndex = 150;
            NfCuzdanNo.Tag = "NfCuzdanNo";
            // 
            // labelControl66
            // 
            labelControl66.Location = new System.Drawing.Point(757, 52);
            labelControl66.Name = "labelControl66";
            labelControl66.Size = new System.Drawing.Size(77, 13);
            labelControl66.TabIndex = 149;
            labelControl66.Text = "Nf. Cüzdan No :";
            // 
            // NfCuzdanVerilisNedeni
            // 
            NfCuzdanVerilisNedeni.Location = new System.Drawing.Point(840, 27);
            NfCuzdanVerilisNedeni.MenuManager = BarMenu;
            NfCuzdanVerilisNedeni.Name = "NfCuzdanVerilisNedeni";
            NfCuzdanVerilisNedeni.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            NfCuzdanVerilisNedeni.Size = new System.Drawing.Size(142, 20);
            NfCuzdanVerilisNedeni.TabIndex = 148;
            NfCuzdanVerilisNedeni.Tag = "NfCuzdanVerilisNedeni";
            // 
            // labelControl65
            // 
            labelControl65.Location = new System.Drawing.Point(746, 30);
            labelControl65.Name = "labelControl65";
            labelControl65.Size = new System.Drawing.Size(88, 13);
            labelControl65.TabIndex = 147;
            labelControl65.Text = "Nf. Veriliş Nedeni :";
            // 
            // NfCuzdanVerildigiYer
            // 
            NfCuzdanVerildigiYer.Location = new System.Drawing.Point(840, 5);
            NfCuzdanVerildigiYer.MenuManager = BarMenu;
            NfCuzdanVerildigiYer.Name = "NfCuzdanVerildigiYer";
            NfCuzdanVerildigiYer.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            NfCuzdanVerildigiYer.Size = new System.Drawing.Size(142, 20);
            NfCuzdanVerildigiYer.TabIndex = 146;
            NfCuzdanVerildigiYer.Tag = "NfCuzdanVerildigiYer";
            // 
            // labelControl64
            // 
            labelControl64.Location = new System.Drawing.Point(754, 8);
            labelControl64.Name = "labelControl64";
            labelControl64.Size = new System.Drawing.Size(80, 13);
            labelControl64.TabIndex = 145;
            labelControl64.Text = "Nf. Verildiği Yer :";
            // 
            // NfKayitliMahalleKoy
            // 
            NfKayitliMahalleKoy.Location = new System.Drawing.Point(541, 49);
            NfKayitliMahalleKoy.MenuManager = BarMenu;
            NfKayitliMahalleKoy.Name = "NfKayitliMahalleKoy";
            NfKayitliMahalleKoy.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            NfKayitliMahalleKoy.Size = new System.Drawing.Size(142, 20);
            NfKayitliMahalleKoy.TabIndex = 144;
            NfKayitliMahalleKoy.Tag = "NfKayitliMahalleKoy";
            // 
            // labelControl63
            // 
            labelControl63.Location = new System.Drawing.Point(455, 52);
            labelControl63.Name = "labelControl63";
            labelControl63.Size = new System.Drawing.Size(82, 13);
            labelControl63.TabIndex = 143;
            labelControl63.Text = "Nf. Mahalle Köy :";
            // 
            // NfKayitliIlce
            // 
            NfKayitliIlce.Location = new System.Drawing.Point(541, 27);
            NfKayitliIlce.MenuManager = BarMenu;
            NfKayitliIlce.Name = "NfKayitliIlce";
            NfKayitliIlce.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            NfKayitliIlce.Size = new System.Drawing.Size(142, 20);
            NfKayitliIlce.TabIndex = 142;
            NfKayitliIlce.Tag = "NfKayitliIlce";
            // 
            // labelControl62
            // 
            labelControl62.Location = new System.Drawing.Point(464, 30);
            labelControl62.Name = "labelControl62";
            labelControl62.Size = new System.Drawing.Size(73, 13);
            labelControl62.TabIndex = 141;
            labelControl62.Text = "Nf. Kayıtlı İlçe :";
            // 
            // NfKayitliIl
            // 
            NfKayitliIl.Location = new System.Drawing.Point(541, 5);
            NfKayitliIl.MenuManager = BarMenu;
            NfKayitliIl.Name = "NfKayitliIl";
            NfKayitliIl.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            NfKayitliIl.Size = new System.Drawing.Size(142, 20);
            NfKayitliIl.TabIndex = 140;
            NfKayitliIl.Tag = "NfKayitliIl";
            // 
            // labelControl61
            // 
            labelControl61.Location = new System.Drawing.Point(475, 8);
            labelControl61.Name = "labelControl61";
            labelControl61.Size = new System.Drawing.Size(62, 13);
            labelControl61.TabIndex = 139;
            labelControl61.Text = "Nf. Kayıtlı İl :";
            // 
            // DogumYeri
            // 
            DogumYeri.Location = new System.Drawing.Point(308, 49);
            DogumYeri.MenuManager = BarMenu;
            DogumYeri.Name = "DogumYeri";
            DogumYeri.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            DogumYeri.Size = new System.Drawing.Size(135, 20);
            DogumYeri.TabIndex = 138;
            DogumYeri.Tag = "DogumYeri";
            // 
            // labelControl60
            // 
            labelControl60.Location = new System.Drawing.Point(241, 52);
            labelControl60.Name = "labelControl60";
            labelControl60.Size = new System.Drawing.Size(61, 13);
            labelControl60.TabIndex = 137;
            labelControl60.Text = "Doğum Yeri :";
            // 
            // AnaAd
            // 
            AnaAd.Location = new System.Drawing.Point(308, 27);
            AnaAd.MenuManager = BarMenu;
            AnaAd.Name = "AnaAd";
            AnaAd.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            AnaAd.Size = new System.Drawing.Size(135, 20);
            AnaAd.TabIndex = 136;
            AnaAd.Tag = "AnaAd";
            // 
            // labelControl59
            // 
            labelControl59.Location = new System.Drawing.Point(258, 30);
            labelControl59.Name = "labelControl59";
            labelControl59.Size = new System.Drawing.Size(44, 13);
            labelControl59.TabIndex = 135;
            labelControl59.Text = "Ana Adı :";
            // 
            // BabaAd
            // 
            BabaAd.Location = new System.Drawing.Point(308, 5);
            BabaAd.MenuManager = BarMenu;
            BabaAd.Name = "BabaAd";
            BabaAd.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            BabaAd.Size = new System.Drawing.Size(135, 20);
            BabaAd.TabIndex = 134;
            BabaAd.Tag = "BabaAd";
            // 
            // labelControl58
            // 
            labelControl58.Location = new System.Drawing.Point(253, 8);
            labelControl58.Name = "labelControl58";
            labelControl58.Size = new System.Drawing.Size(49, 13);
            labelControl58.TabIndex = 133;
            labelControl58.Text = "Baba Adı :";
            // 
            // AskerlikDurum
            // 
            AskerlikDurum.Location = new System.Drawing.Point(96, 117);
            AskerlikDurum.MenuManager = BarMenu;
            AskerlikDurum.Name = "AskerlikDurum";
            AskerlikDurum.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            AskerlikDurum.Size = new System.Drawing.Size(112, 20);
            AskerlikDurum.TabIndex = 132;
            AskerlikDurum.Tag = "AskerlikDurum";
            // 
            // labelControl57
            // 
            labelControl57.Location = new System.Drawing.Point(13, 120);
            labelControl57.Name = "labelControl57";
            labelControl57.Size = new System.Drawing.Size(77, 13);
            labelControl57.TabIndex = 131;
            labelControl57.Text = "Askerlik Durum :";
            // 
            // MedeniHali
            // 
            MedeniHali.Location = new System.Drawing.Point(96, 94);
            MedeniHali.MenuManager = BarMenu;
            MedeniHali.Name = "MedeniHali";
            MedeniHali.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            MedeniHali.Size = new System.Drawing.Size(112, 20);
            MedeniHali.TabIndex = 130;
            MedeniHali.Tag = "MedeniHali";
            // 
            // labelControl56
            // 
            labelControl56.Location = new System.Drawing.Point(29, 97);
            labelControl56.Name = "labelControl56";
            labelControl56.Size = new System.Drawing.Size(61, 13);
            labelControl56.TabIndex = 129;
            labelControl56.Text = "Medeni Hali :";
            // 
            // KanGrubu
            // 
            KanGrubu.Location = new System.Drawing.Point(96, 71);
            KanGrubu.MenuManager = BarMenu;
            KanGrubu.Name = "KanGrubu";
            KanGrubu.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            KanGrubu.Size = new System.Drawing.Size(112, 20);
            KanGrubu.TabIndex = 128;
            KanGrubu.Tag = "KanGrubu";
            // 
            // labelControl55
            // 
            labelControl55.Location = new System.Drawing.Point(33, 74);
            labelControl55.Name = "labelControl55";
            labelControl55.Size = new System.Drawing.Size(57, 13);
            labelControl55.TabIndex = 127;
            labelControl55.Text = "Kan Grubu :";
            // 
            // Cinsiyet
            // 
            Cinsiyet.Location = new System.Drawing.Point(96, 49);
            Cinsiyet.MenuManager = BarMenu;
            Cinsiyet.Name = "Cinsiyet";
            Cinsiyet.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            Cinsiyet.Size = new System.Drawing.Size(112, 20);
            Cinsiyet.TabIndex = 126;
            Cinsiyet.Tag = "Cinsiyet";
            // 
            // labelControl54
            // 
            labelControl54.Location = new System.Drawing.Point(45, 52);
            labelControl54.Name = "labelControl54";
            labelControl54.Size = new System.Drawing.Size(45, 13);
            labelControl54.TabIndex = 125;
            labelControl54.Text = "Cinsiyet :";
            // 
            // OncekiSoyadi
            // 
            OncekiSoyadi.Location = new System.Drawing.Point(96, 27);
            OncekiSoyadi.MenuManager = BarMenu;
            OncekiSoyadi.Name = "OncekiSoyadi";
            OncekiSoyadi.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OncekiSoyadi.Size = new System.Drawing.Size(112, 20);
            OncekiSoyadi.TabIndex = 124;
            OncekiSoyadi.Tag = "OncekiSoyadi";
            // 
            // labelControl53
            // 
            labelControl53.Location = new System.Drawing.Point(17, 30);
            labelControl53.Name = "labelControl53";
            labelControl53.Size = new System.Drawing.Size(73, 13);
            labelControl53.TabIndex = 123;
            labelControl53.Text = "Önceki soyadı :";
            // 
            // TcKimlikNo
            // 
            TcKimlikNo.Location = new System.Drawing.Point(96, 5);
            TcKimlikNo.MenuManager = BarMenu;
            TcKimlikNo.Name = "TcKimlikNo";
            TcKimlikNo.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            TcKimlikNo.Size = new System.Drawing.Size(112, 20);
            TcKimlikNo.TabIndex = 122;
            TcKimlikNo.Tag = "TcKimlikNo";
            // 
            // labelControl52
            // 
            labelControl52.Location = new System.Drawing.Point(18, 8);
            labelControl52.Name = "labelControl52";
            labelControl52.Size = new System.Drawing.Size(72, 13);
            labelControl52.TabIndex = 121;
            labelControl52.Text = "T.C. Kimlik No :";

            // 
            // TabOzelAlanlar
            // 
            TabOzelAlanlar.Controls.Add(OzelAlan15);
            TabOzelAlanlar.Controls.Add(labelControl35);
            TabOzelAlanlar.Controls.Add(OzelAlan14);
            TabOzelAlanlar.Controls.Add(labelControl36);
            TabOzelAlanlar.Controls.Add(OzelAlan13);
            TabOzelAlanlar.Controls.Add(labelControl37);
            TabOzelAlanlar.Controls.Add(OzelAlan12);
            TabOzelAlanlar.Controls.Add(labelControl29);
            TabOzelAlanlar.Controls.Add(OzelAlan11);
            TabOzelAlanlar.Controls.Add(labelControl30);
            TabOzelAlanlar.Controls.Add(OzelAlan10);
            TabOzelAlanlar.Controls.Add(labelControl31);
            TabOzelAlanlar.Controls.Add(OzelAlan9);
            TabOzelAlanlar.Controls.Add(labelControl32);
            TabOzelAlanlar.Controls.Add(OzelAlan8);
            TabOzelAlanlar.Controls.Add(labelControl33);
            TabOzelAlanlar.Controls.Add(OzelAlan7);
            TabOzelAlanlar.Controls.Add(labelControl34);
            TabOzelAlanlar.Controls.Add(OzelAlan6);
            TabOzelAlanlar.Controls.Add(labelControl28);
            TabOzelAlanlar.Controls.Add(OzelAlan5);
            TabOzelAlanlar.Controls.Add(labelControl27);
            TabOzelAlanlar.Controls.Add(OzelAlan4);
            TabOzelAlanlar.Controls.Add(labelControl26);
            TabOzelAlanlar.Controls.Add(OzelAlan3);
            TabOzelAlanlar.Controls.Add(labelControl25);
            TabOzelAlanlar.Controls.Add(OzelAlan2);
            TabOzelAlanlar.Controls.Add(labelControl24);
            TabOzelAlanlar.Controls.Add(OzelAlan1);
            TabOzelAlanlar.Controls.Add(labelControl23);
            TabOzelAlanlar.Name = "TabOzelAlanlar";
            TabOzelAlanlar.Size = new System.Drawing.Size(993, 144);
            TabOzelAlanlar.Text = "ÖZEL ALANLAR";
            // 
            // OzelAlan15
            // 
            OzelAlan15.Location = new System.Drawing.Point(711, 50);
            OzelAlan15.MenuManager = BarMenu;
            OzelAlan15.Name = "OzelAlan15";
            OzelAlan15.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan15.Size = new System.Drawing.Size(192, 20);
            OzelAlan15.TabIndex = 150;
            OzelAlan15.Tag = "OzelAlan15";
            // 
            // labelControl35
            // 
            labelControl35.Location = new System.Drawing.Point(612, 53);
            labelControl35.Name = "labelControl35";
            labelControl35.Size = new System.Drawing.Size(99, 13);
            labelControl35.TabIndex = 149;
            labelControl35.Text = "Özel Metin Alan 15 : ";
            // 
            // OzelAlan14
            // 
            OzelAlan14.Location = new System.Drawing.Point(711, 28);
            OzelAlan14.MenuManager = BarMenu;
            OzelAlan14.Name = "OzelAlan14";
            OzelAlan14.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan14.Size = new System.Drawing.Size(192, 20);
            OzelAlan14.TabIndex = 148;
            OzelAlan14.Tag = "OzelAlan14";
            // 
            // labelControl36
            // 
            labelControl36.Location = new System.Drawing.Point(612, 31);
            labelControl36.Name = "labelControl36";
            labelControl36.Size = new System.Drawing.Size(99, 13);
            labelControl36.TabIndex = 147;
            labelControl36.Text = "Özel Metin Alan 14 : ";
            // 
            // OzelAlan13
            // 
            OzelAlan13.Location = new System.Drawing.Point(711, 6);
            OzelAlan13.MenuManager = BarMenu;
            OzelAlan13.Name = "OzelAlan13";
            OzelAlan13.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan13.Size = new System.Drawing.Size(192, 20);
            OzelAlan13.TabIndex = 146;
            OzelAlan13.Tag = "OzelAlan13";
            // 
            // labelControl37
            // 
            labelControl37.Location = new System.Drawing.Point(612, 9);
            labelControl37.Name = "labelControl37";
            labelControl37.Size = new System.Drawing.Size(99, 13);
            labelControl37.TabIndex = 145;
            labelControl37.Text = "Özel Metin Alan 13 : ";
            // 
            // OzelAlan12
            // 
            OzelAlan12.Location = new System.Drawing.Point(410, 117);
            OzelAlan12.MenuManager = BarMenu;
            OzelAlan12.Name = "OzelAlan12";
            OzelAlan12.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan12.Size = new System.Drawing.Size(192, 20);
            OzelAlan12.TabIndex = 144;
            OzelAlan12.Tag = "OzelAlan12";
            // 
            // labelControl29
            // 
            labelControl29.Location = new System.Drawing.Point(311, 120);
            labelControl29.Name = "labelControl29";
            labelControl29.Size = new System.Drawing.Size(99, 13);
            labelControl29.TabIndex = 143;
            labelControl29.Text = "Özel Metin Alan 12 : ";
            // 
            // OzelAlan11
            // 
            OzelAlan11.Location = new System.Drawing.Point(410, 95);
            OzelAlan11.MenuManager = BarMenu;
            OzelAlan11.Name = "OzelAlan11";
            OzelAlan11.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan11.Size = new System.Drawing.Size(192, 20);
            OzelAlan11.TabIndex = 142;
            OzelAlan11.Tag = "OzelAlan11";
            // 
            // labelControl30
            // 
            labelControl30.Location = new System.Drawing.Point(311, 98);
            labelControl30.Name = "labelControl30";
            labelControl30.Size = new System.Drawing.Size(99, 13);
            labelControl30.TabIndex = 141;
            labelControl30.Text = "Özel Metin Alan 11 : ";
            // 
            // OzelAlan10
            // 
            OzelAlan10.Location = new System.Drawing.Point(410, 73);
            OzelAlan10.MenuManager = BarMenu;
            OzelAlan10.Name = "OzelAlan10";
            OzelAlan10.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan10.Size = new System.Drawing.Size(192, 20);
            OzelAlan10.TabIndex = 140;
            OzelAlan10.Tag = "OzelAlan10";
            // 
            // labelControl31
            // 
            labelControl31.Location = new System.Drawing.Point(311, 76);
            labelControl31.Name = "labelControl31";
            labelControl31.Size = new System.Drawing.Size(99, 13);
            labelControl31.TabIndex = 139;
            labelControl31.Text = "Özel Metin Alan 10 : ";
            // 
            // OzelAlan9
            // 
            OzelAlan9.Location = new System.Drawing.Point(410, 51);
            OzelAlan9.MenuManager = BarMenu;
            OzelAlan9.Name = "OzelAlan9";
            OzelAlan9.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan9.Size = new System.Drawing.Size(192, 20);
            OzelAlan9.TabIndex = 138;
            OzelAlan9.Tag = "OzelAlan9";
            // 
            // labelControl32
            // 
            labelControl32.Location = new System.Drawing.Point(311, 54);
            labelControl32.Name = "labelControl32";
            labelControl32.Size = new System.Drawing.Size(93, 13);
            labelControl32.TabIndex = 137;
            labelControl32.Text = "Özel Metin Alan 9 : ";
            // 
            // OzelAlan8
            // 
            OzelAlan8.Location = new System.Drawing.Point(410, 29);
            OzelAlan8.MenuManager = BarMenu;
            OzelAlan8.Name = "OzelAlan8";
            OzelAlan8.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan8.Size = new System.Drawing.Size(192, 20);
            OzelAlan8.TabIndex = 136;
            OzelAlan8.Tag = "OzelAlan8";
            // 
            // labelControl33
            // 
            labelControl33.Location = new System.Drawing.Point(311, 32);
            labelControl33.Name = "labelControl33";
            labelControl33.Size = new System.Drawing.Size(93, 13);
            labelControl33.TabIndex = 135;
            labelControl33.Text = "Özel Metin Alan 8 : ";
            // 
            // OzelAlan7
            // 
            OzelAlan7.Location = new System.Drawing.Point(410, 7);
            OzelAlan7.MenuManager = BarMenu;
            OzelAlan7.Name = "OzelAlan7";
            OzelAlan7.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan7.Size = new System.Drawing.Size(192, 20);
            OzelAlan7.TabIndex = 134;
            OzelAlan7.Tag = "OzelAlan7";
            // 
            // labelControl34
            // 
            labelControl34.Location = new System.Drawing.Point(311, 10);
            labelControl34.Name = "labelControl34";
            labelControl34.Size = new System.Drawing.Size(93, 13);
            labelControl34.TabIndex = 133;
            labelControl34.Text = "Özel Metin Alan 7 : ";
            // 
            // OzelAlan6
            // 
            OzelAlan6.Location = new System.Drawing.Point(109, 117);
            OzelAlan6.MenuManager = BarMenu;
            OzelAlan6.Name = "OzelAlan6";
            OzelAlan6.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan6.Size = new System.Drawing.Size(192, 20);
            OzelAlan6.TabIndex = 132;
            OzelAlan6.Tag = "OzelAlan6";
            // 
            // labelControl28
            // 
            labelControl28.Location = new System.Drawing.Point(10, 120);
            labelControl28.Name = "labelControl28";
            labelControl28.Size = new System.Drawing.Size(93, 13);
            labelControl28.TabIndex = 131;
            labelControl28.Text = "Özel Metin Alan 6 : ";
            // 
            // OzelAlan5
            // 
            OzelAlan5.Location = new System.Drawing.Point(109, 95);
            OzelAlan5.MenuManager = BarMenu;
            OzelAlan5.Name = "OzelAlan5";
            OzelAlan5.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan5.Size = new System.Drawing.Size(192, 20);
            OzelAlan5.TabIndex = 130;
            OzelAlan5.Tag = "OzelAlan5";
            // 
            // labelControl27
            // 
            labelControl27.Location = new System.Drawing.Point(10, 98);
            labelControl27.Name = "labelControl27";
            labelControl27.Size = new System.Drawing.Size(93, 13);
            labelControl27.TabIndex = 129;
            labelControl27.Text = "Özel Metin Alan 5 : ";
            // 
            // OzelAlan4
            // 
            OzelAlan4.Location = new System.Drawing.Point(109, 73);
            OzelAlan4.MenuManager = BarMenu;
            OzelAlan4.Name = "OzelAlan4";
            OzelAlan4.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan4.Size = new System.Drawing.Size(192, 20);
            OzelAlan4.TabIndex = 128;
            OzelAlan4.Tag = "OzelAlan4";
            // 
            // labelControl26
            // 
            labelControl26.Location = new System.Drawing.Point(10, 76);
            labelControl26.Name = "labelControl26";
            labelControl26.Size = new System.Drawing.Size(93, 13);
            labelControl26.TabIndex = 127;
            labelControl26.Text = "Özel Metin Alan 4 : ";
            // 
            // OzelAlan3
            // 
            OzelAlan3.Location = new System.Drawing.Point(109, 51);
            OzelAlan3.MenuManager = BarMenu;
            OzelAlan3.Name = "OzelAlan3";
            OzelAlan3.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan3.Size = new System.Drawing.Size(192, 20);
            OzelAlan3.TabIndex = 126;
            OzelAlan3.Tag = "OzelAlan3";
            // 
            // labelControl25
            // 
            labelControl25.Location = new System.Drawing.Point(10, 54);
            labelControl25.Name = "labelControl25";
            labelControl25.Size = new System.Drawing.Size(93, 13);
            labelControl25.TabIndex = 125;
            labelControl25.Text = "Özel Metin Alan 3 : ";
            // 
            // OzelAlan2
            // 
            OzelAlan2.Location = new System.Drawing.Point(109, 29);
            OzelAlan2.MenuManager = BarMenu;
            OzelAlan2.Name = "OzelAlan2";
            OzelAlan2.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan2.Size = new System.Drawing.Size(192, 20);
            OzelAlan2.TabIndex = 124;
            OzelAlan2.Tag = "OzelAlan2";
            // 
            // labelControl24
            // 
            labelControl24.Location = new System.Drawing.Point(10, 32);
            labelControl24.Name = "labelControl24";
            labelControl24.Size = new System.Drawing.Size(93, 13);
            labelControl24.TabIndex = 123;
            labelControl24.Text = "Özel Metin Alan 2 : ";
            // 
            // OzelAlan1
            // 
            OzelAlan1.Location = new System.Drawing.Point(109, 7);
            OzelAlan1.MenuManager = BarMenu;
            OzelAlan1.Name = "OzelAlan1";
            OzelAlan1.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            OzelAlan1.Size = new System.Drawing.Size(192, 20);
            OzelAlan1.TabIndex = 122;
            OzelAlan1.Tag = "OzelAlan1";
            // 
            // labelControl23
            // 
            labelControl23.Location = new System.Drawing.Point(10, 10);
            labelControl23.Name = "labelControl23";
            labelControl23.Size = new System.Drawing.Size(93, 13);


        }
        #endregion
    }
}
