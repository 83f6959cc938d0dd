using DevExpress.XtraEditors;
using DevExpress.XtraTab;
namespace UysFiltreLib
{
    partial class FrmFltUyeFiltre
    {
        private void InitializeUyelikIletisimFirmaTabs()
        {
            this.Firmalar.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.Firmalar.Properties.PopupControl = this.popupContainerFirmalar;
            this.Firmalar.Properties.PopupFormSize = new System.Drawing.Size(500, 500);
            this.Firmalar.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard;
            this.Firmalar.Size = new System.Drawing.Size(259, 20);
            this.Firmalar.TabIndex = 244;
            this.Firmalar.Popup += new System.EventHandler(this.Firmalar_Popup);
            this.Firmalar.CloseUp += new DevExpress.XtraEditors.Controls.CloseUpEventHandler(this.Firmalar_CloseUp);
            //
            // labelControl47
            //
            this.labelControl47.Location = new System.Drawing.Point(681, 6);
            this.labelControl47.Name = "labelControl47";
            this.labelControl47.Size = new System.Drawing.Size(33, 13);
            this.labelControl47.TabIndex = 243;
            this.labelControl47.Text = "Firma :";
            //
            // KararNo
            //
            this.KararNo.Location = new System.Drawing.Point(368, 52);
            this.KararNo.MenuManager = this.BarMenu;
            this.KararNo.Name = "KararNo";
            this.KararNo.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.KararNo.Size = new System.Drawing.Size(100, 20);
            this.KararNo.TabIndex = 241;
            this.KararNo.Tag = "KararNo";
            //
            // labelControl46
            //
            this.labelControl46.Location = new System.Drawing.Point(312, 55);
            this.labelControl46.Name = "labelControl46";
            this.labelControl46.Size = new System.Drawing.Size(49, 13);
            this.labelControl46.TabIndex = 240;
            this.labelControl46.Text = "Karar No :";
            //
            // labelControl44
            //
            this.labelControl44.Location = new System.Drawing.Point(318, 100);
            this.labelControl44.Name = "labelControl44";
            this.labelControl44.Size = new System.Drawing.Size(43, 13);
            this.labelControl44.TabIndex = 236;
            this.labelControl44.Text = "Temsilci :";
            //
            // Meslek
            //
            this.Meslek.Location = new System.Drawing.Point(725, 91);
            this.Meslek.MenuManager = this.BarMenu;
            this.Meslek.Name = "Meslek";
            this.Meslek.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.Meslek.Size = new System.Drawing.Size(259, 20);
            this.Meslek.TabIndex = 234;
            this.Meslek.Tag = "Meslek";
            //
            // labelControl22
            //
            this.labelControl22.Location = new System.Drawing.Point(675, 94);
            this.labelControl22.Name = "labelControl22";
            this.labelControl22.Size = new System.Drawing.Size(39, 13);
            this.labelControl22.TabIndex = 233;
            this.labelControl22.Text = "Meslek :";
            //
            // AkademikKariyer
            //
            this.AkademikKariyer.Location = new System.Drawing.Point(725, 69);
            this.AkademikKariyer.MenuManager = this.BarMenu;
            this.AkademikKariyer.Name = "AkademikKariyer";
            this.AkademikKariyer.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.AkademikKariyer.Size = new System.Drawing.Size(259, 20);
            this.AkademikKariyer.TabIndex = 232;
            this.AkademikKariyer.Tag = "AkademikKariyer";
            //
            // labelControl21
            //
            this.labelControl21.Location = new System.Drawing.Point(676, 72);
            this.labelControl21.Name = "labelControl21";
            this.labelControl21.Size = new System.Drawing.Size(38, 13);
            this.labelControl21.TabIndex = 231;
            this.labelControl21.Text = "Ünvan :";
            //
            // ReferansUye
            //
            this.ReferansUye.Location = new System.Drawing.Point(725, 47);
            this.ReferansUye.MenuManager = this.BarMenu;
            this.ReferansUye.Name = "ReferansUye";
            this.ReferansUye.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.ReferansUye.Size = new System.Drawing.Size(259, 20);
            this.ReferansUye.TabIndex = 230;
            this.ReferansUye.Tag = "ReferansUye";
            //
            // labelControl20
            //
            this.labelControl20.Location = new System.Drawing.Point(642, 50);
            this.labelControl20.Name = "labelControl20";
            this.labelControl20.Size = new System.Drawing.Size(72, 13);
            this.labelControl20.TabIndex = 229;
            this.labelControl20.Text = "Referans üye :";
            //
            // YerlesimYer
            //
            this.YerlesimYer.Location = new System.Drawing.Point(725, 25);
            this.YerlesimYer.MenuManager = this.BarMenu;
            this.YerlesimYer.Name = "YerlesimYer";
            this.YerlesimYer.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.YerlesimYer.Size = new System.Drawing.Size(259, 20);
            this.YerlesimYer.TabIndex = 228;
            this.YerlesimYer.Tag = "YerlesimYer";
            //
            // labelControl19
            //
            this.labelControl19.Location = new System.Drawing.Point(647, 28);
            this.labelControl19.Name = "labelControl19";
            this.labelControl19.Size = new System.Drawing.Size(67, 13);
            this.labelControl19.TabIndex = 227;
            this.labelControl19.Text = "Yerleşim yeri :";
            //
            // BitKararTarih
            //
            this.BitKararTarih.EditValue = null;
            this.BitKararTarih.Location = new System.Drawing.Point(474, 74);
            this.BitKararTarih.MenuManager = this.BarMenu;
            this.BitKararTarih.Name = "BitKararTarih";
            this.BitKararTarih.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BitKararTarih.Properties.CalendarTimeProperties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BitKararTarih.Size = new System.Drawing.Size(100, 20);
            this.BitKararTarih.TabIndex = 226;
            //
            // labelControl18
            //
            this.labelControl18.Location = new System.Drawing.Point(301, 76);
            this.labelControl18.Name = "labelControl18";
            this.labelControl18.Size = new System.Drawing.Size(60, 13);
            this.labelControl18.TabIndex = 225;
            this.labelControl18.Text = "Karar Tarih :";
            //
            // BasKararTarih
            //
            this.BasKararTarih.EditValue = null;
            this.BasKararTarih.Location = new System.Drawing.Point(368, 74);
            this.BasKararTarih.MenuManager = this.BarMenu;
            this.BasKararTarih.Name = "BasKararTarih";
            this.BasKararTarih.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BasKararTarih.Properties.CalendarTimeProperties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BasKararTarih.Size = new System.Drawing.Size(100, 20);
            this.BasKararTarih.TabIndex = 224;
            //
            // BitUyeDurumTarih
            //
            this.BitUyeDurumTarih.EditValue = null;
            this.BitUyeDurumTarih.Location = new System.Drawing.Point(474, 30);
            this.BitUyeDurumTarih.MenuManager = this.BarMenu;
            this.BitUyeDurumTarih.Name = "BitUyeDurumTarih";
            this.BitUyeDurumTarih.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BitUyeDurumTarih.Properties.CalendarTimeProperties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BitUyeDurumTarih.Size = new System.Drawing.Size(100, 20);
            this.BitUyeDurumTarih.TabIndex = 223;
            //
            // labelControl17
            //
            this.labelControl17.Location = new System.Drawing.Point(306, 33);
            this.labelControl17.Name = "labelControl17";
            this.labelControl17.Size = new System.Drawing.Size(55, 13);
            this.labelControl17.TabIndex = 222;
            this.labelControl17.Text = "Çıkış Tarih :";
            //
            // BasUyeDurumTarih
            //
            this.BasUyeDurumTarih.EditValue = null;
            this.BasUyeDurumTarih.Location = new System.Drawing.Point(368, 30);
            this.BasUyeDurumTarih.MenuManager = this.BarMenu;
            this.BasUyeDurumTarih.Name = "BasUyeDurumTarih";
            this.BasUyeDurumTarih.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BasUyeDurumTarih.Properties.CalendarTimeProperties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BasUyeDurumTarih.Size = new System.Drawing.Size(100, 20);
            this.BasUyeDurumTarih.TabIndex = 221;
            //
            // BitUyeTarih
            //
            this.BitUyeTarih.EditValue = null;
            this.BitUyeTarih.Location = new System.Drawing.Point(474, 8);
            this.BitUyeTarih.MenuManager = this.BarMenu;
            this.BitUyeTarih.Name = "BitUyeTarih";
            this.BitUyeTarih.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BitUyeTarih.Properties.CalendarTimeProperties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BitUyeTarih.Size = new System.Drawing.Size(100, 20);
            this.BitUyeTarih.TabIndex = 220;
            //
            // labelControl16
            //
            this.labelControl16.Location = new System.Drawing.Point(299, 11);
            this.labelControl16.Name = "labelControl16";
            this.labelControl16.Size = new System.Drawing.Size(62, 13);
            this.labelControl16.TabIndex = 219;
            this.labelControl16.Text = "Üyelik Tarih :";
            //
            // BasUyeTarih
            //
            this.BasUyeTarih.EditValue = null;
            this.BasUyeTarih.Location = new System.Drawing.Point(368, 8);
            this.BasUyeTarih.MenuManager = this.BarMenu;
            this.BasUyeTarih.Name = "BasUyeTarih";
            this.BasUyeTarih.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BasUyeTarih.Properties.CalendarTimeProperties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.BasUyeTarih.Size = new System.Drawing.Size(100, 20);
            this.BasUyeTarih.TabIndex = 218;
            //
            // labelControl6
            //
            this.labelControl6.Location = new System.Drawing.Point(13, 124);
            this.labelControl6.Name = "labelControl6";
            this.labelControl6.Size = new System.Drawing.Size(60, 13);
            this.labelControl6.TabIndex = 217;
            this.labelControl6.Text = "Üye Görevi :";
            //
            // labelControl5
            //
            this.labelControl5.Location = new System.Drawing.Point(15, 101);
            this.labelControl5.Name = "labelControl5";
            this.labelControl5.Size = new System.Drawing.Size(58, 13);
            this.labelControl5.TabIndex = 216;
            this.labelControl5.Text = "Üye Grubu :";
            //
            // UyeGrupId
            //
            this.UyeGrupId.EditValue = "";
            this.UyeGrupId.Location = new System.Drawing.Point(82, 98);
            this.UyeGrupId.Name = "UyeGrupId";
            this.UyeGrupId.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.UyeGrupId.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.UyeGrupId.Properties.DisplayMember = "UyeGrupAd";
            this.UyeGrupId.Properties.DropDownRows = 15;
            this.UyeGrupId.Properties.PopupFormSize = new System.Drawing.Size(300, 400);
            this.UyeGrupId.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.UyeGrupId.Properties.ValueMember = "UyeGrupID";
            this.UyeGrupId.Size = new System.Drawing.Size(192, 20);
            this.UyeGrupId.TabIndex = 214;
            this.UyeGrupId.Tag = "UyeGrupID";
            this.UyeGrupId.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information;
            this.UyeGrupId.ToolTipTitle = "Sağ Tuşa Tıklayarak Aktif Değer Olarak Ayarlayabilirsiniz";
            //
            // UyeGorevId
            //
            this.UyeGorevId.Location = new System.Drawing.Point(82, 121);
            this.UyeGorevId.Name = "UyeGorevId";
            this.UyeGorevId.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.UyeGorevId.Properties.DisplayMember = "UyeGorevAd";
            this.UyeGorevId.Properties.PopupFormSize = new System.Drawing.Size(300, 400);
            this.UyeGorevId.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.UyeGorevId.Properties.ValueMember = "UyeGorevID";
            this.UyeGorevId.Size = new System.Drawing.Size(192, 20);
            this.UyeGorevId.TabIndex = 215;
            this.UyeGorevId.Tag = "UyeGorevID";
            //
            // labelControl4
            //
            this.labelControl4.Location = new System.Drawing.Point(7, 78);
            this.labelControl4.Name = "labelControl4";
            this.labelControl4.Size = new System.Drawing.Size(66, 13);
            this.labelControl4.TabIndex = 213;
            this.labelControl4.Text = "Üye Durumu :";
            //
            // UyeDurumId
            //
            this.UyeDurumId.EditValue = "";
            this.UyeDurumId.Location = new System.Drawing.Point(82, 75);
            this.UyeDurumId.Name = "UyeDurumId";
            this.UyeDurumId.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.UyeDurumId.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.UyeDurumId.Properties.DisplayMember = "UyeDurumAd";
            this.UyeDurumId.Properties.DropDownRows = 15;
            this.UyeDurumId.Properties.PopupFormSize = new System.Drawing.Size(300, 400);
            this.UyeDurumId.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.UyeDurumId.Properties.ValueMember = "UyeDurumID";
            this.UyeDurumId.Size = new System.Drawing.Size(192, 20);
            this.UyeDurumId.TabIndex = 212;
            this.UyeDurumId.Tag = "UyeDurumID";
            this.UyeDurumId.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information;
            this.UyeDurumId.ToolTipTitle = "Sağ Tuşa Tıklayarak Aktif Değer Olarak Ayarlayabilirsiniz";
            //
            // Soyad
            //
            this.Soyad.Location = new System.Drawing.Point(82, 52);
            this.Soyad.MenuManager = this.BarMenu;
            this.Soyad.Name = "Soyad";
            this.Soyad.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.Soyad.Size = new System.Drawing.Size(192, 20);
            this.Soyad.TabIndex = 122;
            this.Soyad.Tag = "Soyad";
            //
            // labelControl3
            //
            this.labelControl3.Location = new System.Drawing.Point(36, 55);
            this.labelControl3.Name = "labelControl3";
            this.labelControl3.Size = new System.Drawing.Size(37, 13);
            this.labelControl3.TabIndex = 121;
            this.labelControl3.Text = "Soyad :";
            //
            // Ad
            //
            this.Ad.Location = new System.Drawing.Point(82, 30);
            this.Ad.MenuManager = this.BarMenu;
            this.Ad.Name = "Ad";
            this.Ad.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.Ad.Size = new System.Drawing.Size(192, 20);
            this.Ad.TabIndex = 120;
            this.Ad.Tag = "Ad";
            //
            // labelControl2
            //
            this.labelControl2.Location = new System.Drawing.Point(53, 33);
            this.labelControl2.Name = "labelControl2";
            this.labelControl2.Size = new System.Drawing.Size(20, 13);
            this.labelControl2.TabIndex = 119;
            this.labelControl2.Text = "Ad :";
            //
            // BitUyeNo
            //
            this.BitUyeNo.Location = new System.Drawing.Point(174, 8);
            this.BitUyeNo.MenuManager = this.BarMenu;
            this.BitUyeNo.Name = "BitUyeNo";
            this.BitUyeNo.Size = new System.Drawing.Size(100, 20);
            this.BitUyeNo.TabIndex = 118;
            //
            // UyeNo
            //
            this.UyeNo.Location = new System.Drawing.Point(82, 8);
            this.UyeNo.MenuManager = this.BarMenu;
            this.UyeNo.Name = "UyeNo";
            this.UyeNo.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.UyeNo.Size = new System.Drawing.Size(86, 20);
            this.UyeNo.TabIndex = 117;
            //
            // labelControl1
            //
            this.labelControl1.Location = new System.Drawing.Point(31, 11);
            this.labelControl1.Name = "labelControl1";
            this.labelControl1.Size = new System.Drawing.Size(42, 13);
            this.labelControl1.TabIndex = 116;
            this.labelControl1.Text = "Üye No :";
            //
            // TabIletisimBilg
            //
            this.TabIletisimBilg.Controls.Add(this.EmailVarYok);
            this.TabIletisimBilg.Controls.Add(this.labelControl76);
            this.TabIletisimBilg.Controls.Add(this.CepTelVarYok);
            this.TabIletisimBilg.Controls.Add(this.labelControl75);
            this.TabIletisimBilg.Controls.Add(this.ChMektup);
            this.TabIletisimBilg.Controls.Add(this.labelControl74);
            this.TabIletisimBilg.Controls.Add(this.ChEmail);
            this.TabIletisimBilg.Controls.Add(this.labelControl73);
            this.TabIletisimBilg.Controls.Add(this.ChSms);
            this.TabIletisimBilg.Controls.Add(this.labelControl72);
            this.TabIletisimBilg.Controls.Add(this.labelControl71);
            this.TabIletisimBilg.Controls.Add(this.KatalogGozuksun);
            this.TabIletisimBilg.Controls.Add(this.IsAdresiSemt);
            this.TabIletisimBilg.Controls.Add(this.labelControl11);
            this.TabIletisimBilg.Controls.Add(this.IsAdresiIlce);
            this.TabIletisimBilg.Controls.Add(this.labelControl12);
            this.TabIletisimBilg.Controls.Add(this.IsAdresiIl);
            this.TabIletisimBilg.Controls.Add(this.labelControl13);
            this.TabIletisimBilg.Controls.Add(this.IsAdres);
            this.TabIletisimBilg.Controls.Add(this.labelControl14);
            this.TabIletisimBilg.Controls.Add(this.EvAdresiSemt);
            this.TabIletisimBilg.Controls.Add(this.labelControl10);
            this.TabIletisimBilg.Controls.Add(this.EvAdresiIlce);
            this.TabIletisimBilg.Controls.Add(this.labelControl9);
            this.TabIletisimBilg.Controls.Add(this.EvAdresiIl);
            this.TabIletisimBilg.Controls.Add(this.labelControl8);
            this.TabIletisimBilg.Controls.Add(this.EvAdres);
            this.TabIletisimBilg.Controls.Add(this.labelControl7);
            this.TabIletisimBilg.Name = "TabIletisimBilg";
            this.TabIletisimBilg.Size = new System.Drawing.Size(993, 144);
            this.TabIletisimBilg.Text = "İLETİŞİM BİLGİLERİ";
            //
            // EmailVarYok
            //
            this.EmailVarYok.Location = new System.Drawing.Point(900, 37);
            this.EmailVarYok.MenuManager = this.BarMenu;
            this.EmailVarYok.Name = "EmailVarYok";
            this.EmailVarYok.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.EmailVarYok.Properties.DropDownRows = 20;
            this.EmailVarYok.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olanlar", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olmayanlar", 0, -1)});
            this.EmailVarYok.Size = new System.Drawing.Size(90, 20);
            this.EmailVarYok.TabIndex = 260;
            //
            // labelControl76
            //
            this.labelControl76.Location = new System.Drawing.Point(830, 40);
            this.labelControl76.Name = "labelControl76";
            this.labelControl76.Size = new System.Drawing.Size(64, 13);
            this.labelControl76.TabIndex = 259;
            this.labelControl76.Text = "Email Adresi :";
            //
            // CepTelVarYok
            //
            this.CepTelVarYok.Location = new System.Drawing.Point(900, 14);
            this.CepTelVarYok.MenuManager = this.BarMenu;
            this.CepTelVarYok.Name = "CepTelVarYok";
            this.CepTelVarYok.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.CepTelVarYok.Properties.DropDownRows = 20;
            this.CepTelVarYok.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olanlar", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olmayanlar", 0, -1)});
            this.CepTelVarYok.Size = new System.Drawing.Size(90, 20);
            this.CepTelVarYok.TabIndex = 258;
            //
            // labelControl75
            //
            this.labelControl75.Location = new System.Drawing.Point(827, 17);
            this.labelControl75.Name = "labelControl75";
            this.labelControl75.Size = new System.Drawing.Size(71, 13);
            this.labelControl75.TabIndex = 257;
            this.labelControl75.Text = "Cep Telefonu :";
            //
            // ChMektup
            //
            this.ChMektup.Location = new System.Drawing.Point(731, 81);
            this.ChMektup.MenuManager = this.BarMenu;
            this.ChMektup.Name = "ChMektup";
            this.ChMektup.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.ChMektup.Properties.DropDownRows = 20;
            this.ChMektup.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)});
            this.ChMektup.Size = new System.Drawing.Size(90, 20);
            this.ChMektup.TabIndex = 256;
            //
            // labelControl74
            //
            this.labelControl74.Location = new System.Drawing.Point(564, 85);
            this.labelControl74.Name = "labelControl74";
            this.labelControl74.Size = new System.Drawing.Size(96, 13);
            this.labelControl74.TabIndex = 255;
            this.labelControl74.Text = "Mektup Gidecekler.?";
            //
            // ChEmail
            //
            this.ChEmail.Location = new System.Drawing.Point(731, 58);
            this.ChEmail.MenuManager = this.BarMenu;
            this.ChEmail.Name = "ChEmail";
            this.ChEmail.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.ChEmail.Properties.DropDownRows = 20;
            this.ChEmail.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)});
            this.ChEmail.Size = new System.Drawing.Size(90, 20);
            this.ChEmail.TabIndex = 254;
            //
            // labelControl73
            //
            this.labelControl73.Location = new System.Drawing.Point(564, 62);
            this.labelControl73.Name = "labelControl73";
            this.labelControl73.Size = new System.Drawing.Size(85, 13);
            this.labelControl73.TabIndex = 253;
            this.labelControl73.Text = "Email Gidecekler.?";
            //
            // ChSms
            //
            this.ChSms.Location = new System.Drawing.Point(731, 36);
            this.ChSms.MenuManager = this.BarMenu;
            this.ChSms.Name = "ChSms";
            this.ChSms.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.ChSms.Properties.DropDownRows = 20;
            this.ChSms.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)});
            this.ChSms.Size = new System.Drawing.Size(90, 20);
            this.ChSms.TabIndex = 252;
            //
            // labelControl72
            //
            this.labelControl72.Location = new System.Drawing.Point(564, 40);
            this.labelControl72.Name = "labelControl72";
            this.labelControl72.Size = new System.Drawing.Size(79, 13);
            this.labelControl72.TabIndex = 251;
            this.labelControl72.Text = "Sms Gidecekler ?";
            //
            // labelControl71
            //
            this.labelControl71.Location = new System.Drawing.Point(564, 17);
            this.labelControl71.Name = "labelControl71";
            this.labelControl71.Size = new System.Drawing.Size(161, 13);
            this.labelControl71.TabIndex = 249;
            this.labelControl71.Text = "Bilgilerimi Dernek Üyeleri Görsün.?";
            //
            // KatalogGozuksun
            //
            this.KatalogGozuksun.Location = new System.Drawing.Point(731, 14);
            this.KatalogGozuksun.MenuManager = this.BarMenu;
            this.KatalogGozuksun.Name = "KatalogGozuksun";
            this.KatalogGozuksun.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)});
            this.KatalogGozuksun.Properties.DropDownRows = 20;
            this.KatalogGozuksun.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)});
            this.KatalogGozuksun.Size = new System.Drawing.Size(90, 20);
            this.KatalogGozuksun.TabIndex = 248;
            //
            // IsAdresiSemt
            //
            this.IsAdresiSemt.Location = new System.Drawing.Point(368, 83);
            this.IsAdresiSemt.MenuManager = this.BarMenu;
            this.IsAdresiSemt.Name = "IsAdresiSemt";
            this.IsAdresiSemt.Properties.Appearance.BackColor = System.Drawing.Color.White;
            this.IsAdresiSemt.Properties.Appearance.Options.UseBackColor = true;
            this.IsAdresiSemt.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.IsAdresiSemt.Size = new System.Drawing.Size(180, 20);
            this.IsAdresiSemt.TabIndex = 165;
            this.IsAdresiSemt.Tag = "IsAdresiSemt";
            //
            // labelControl11
            //
            this.labelControl11.Location = new System.Drawing.Point(291, 86);
            this.labelControl11.Name = "labelControl11";
            this.labelControl11.Size = new System.Drawing.Size(31, 13);
            this.labelControl11.TabIndex = 164;
            this.labelControl11.Text = "Semt :";
            //
            // IsAdresiIlce
            //
            this.IsAdresiIlce.Location = new System.Drawing.Point(368, 60);
            this.IsAdresiIlce.MenuManager = this.BarMenu;
            this.IsAdresiIlce.Name = "IsAdresiIlce";
            this.IsAdresiIlce.Properties.Appearance.BackColor = System.Drawing.Color.White;
            this.IsAdresiIlce.Properties.Appearance.Options.UseBackColor = true;
            this.IsAdresiIlce.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.IsAdresiIlce.Size = new System.Drawing.Size(180, 20);
            this.IsAdresiIlce.TabIndex = 163;
            this.IsAdresiIlce.Tag = "IsAdresiIlce";
            //
            // labelControl12
            //
            this.labelControl12.Location = new System.Drawing.Point(291, 63);
            this.labelControl12.Name = "labelControl12";
            this.labelControl12.Size = new System.Drawing.Size(24, 13);
            this.labelControl12.TabIndex = 162;
            this.labelControl12.Text = "İlçe :";
            //
            // IsAdresiIl
            //
            this.IsAdresiIl.Location = new System.Drawing.Point(368, 37);
            this.IsAdresiIl.MenuManager = this.BarMenu;
            this.IsAdresiIl.Name = "IsAdresiIl";
            this.IsAdresiIl.Properties.Appearance.BackColor = System.Drawing.Color.White;
            this.IsAdresiIl.Properties.Appearance.Options.UseBackColor = true;
            this.IsAdresiIl.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.IsAdresiIl.Size = new System.Drawing.Size(180, 20);
            this.IsAdresiIl.TabIndex = 161;
            this.IsAdresiIl.Tag = "IsAdresiIl";
            //
            // labelControl13
            //
            this.labelControl13.Location = new System.Drawing.Point(291, 40);
            this.labelControl13.Name = "labelControl13";
            this.labelControl13.Size = new System.Drawing.Size(13, 13);
            this.labelControl13.TabIndex = 160;
            this.labelControl13.Text = "İl :";
            //
            // IsAdres
            //
            this.IsAdres.Location = new System.Drawing.Point(368, 14);
            this.IsAdres.MenuManager = this.BarMenu;
            this.IsAdres.Name = "IsAdres";
            this.IsAdres.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.IsAdres.Size = new System.Drawing.Size(180, 20);
            this.IsAdres.TabIndex = 159;
            this.IsAdres.Tag = "IsAdres";
            //
            // labelControl14
            //
            this.labelControl14.Location = new System.Drawing.Point(291, 17);
            this.labelControl14.Name = "labelControl14";
            this.labelControl14.Size = new System.Drawing.Size(51, 13);
            this.labelControl14.TabIndex = 158;
            this.labelControl14.Text = "Ev adresi :";
            //
            // EvAdresiSemt
            //
            this.EvAdresiSemt.Location = new System.Drawing.Point(93, 83);
            this.EvAdresiSemt.MenuManager = this.BarMenu;
            this.EvAdresiSemt.Name = "EvAdresiSemt";
            this.EvAdresiSemt.Properties.Appearance.BackColor = System.Drawing.Color.White;
            this.EvAdresiSemt.Properties.Appearance.Options.UseBackColor = true;
            this.EvAdresiSemt.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EvAdresiSemt.Size = new System.Drawing.Size(180, 20);
            this.EvAdresiSemt.TabIndex = 157;
            this.EvAdresiSemt.Tag = "EvAdresiSemt";
            //
            // labelControl10
            //
            this.labelControl10.Location = new System.Drawing.Point(15, 86);
            this.labelControl10.Name = "labelControl10";
            this.labelControl10.Size = new System.Drawing.Size(31, 13);
            this.labelControl10.TabIndex = 156;
            this.labelControl10.Text = "Semt :";
            //
            // EvAdresiIlce
            //
            this.EvAdresiIlce.Location = new System.Drawing.Point(93, 60);
            this.EvAdresiIlce.MenuManager = this.BarMenu;
            this.EvAdresiIlce.Name = "EvAdresiIlce";
            this.EvAdresiIlce.Properties.Appearance.BackColor = System.Drawing.Color.White;
            this.EvAdresiIlce.Properties.Appearance.Options.UseBackColor = true;
            this.EvAdresiIlce.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EvAdresiIlce.Size = new System.Drawing.Size(180, 20);
            this.EvAdresiIlce.TabIndex = 155;
            this.EvAdresiIlce.Tag = "EvAdresiIlce";
            //
            // labelControl9
            //
            this.labelControl9.Location = new System.Drawing.Point(15, 63);
            this.labelControl9.Name = "labelControl9";
            this.labelControl9.Size = new System.Drawing.Size(24, 13);
            this.labelControl9.TabIndex = 154;
            this.labelControl9.Text = "İlçe :";
            //
            // EvAdresiIl
            //
            this.EvAdresiIl.Location = new System.Drawing.Point(93, 37);
            this.EvAdresiIl.MenuManager = this.BarMenu;
            this.EvAdresiIl.Name = "EvAdresiIl";
            this.EvAdresiIl.Properties.Appearance.BackColor = System.Drawing.Color.White;
            this.EvAdresiIl.Properties.Appearance.Options.UseBackColor = true;
            this.EvAdresiIl.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EvAdresiIl.Size = new System.Drawing.Size(180, 20);
            this.EvAdresiIl.TabIndex = 153;
            this.EvAdresiIl.Tag = "EvAdresiIl";
            //
            // labelControl8
            //
            this.labelControl8.Location = new System.Drawing.Point(15, 40);
            this.labelControl8.Name = "labelControl8";
            this.labelControl8.Size = new System.Drawing.Size(13, 13);
            this.labelControl8.TabIndex = 152;
            this.labelControl8.Text = "İl :";
            //
            // EvAdres
            //
            this.EvAdres.Location = new System.Drawing.Point(93, 14);
            this.EvAdres.MenuManager = this.BarMenu;
            this.EvAdres.Name = "EvAdres";
            this.EvAdres.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.EvAdres.Size = new System.Drawing.Size(180, 20);
            this.EvAdres.TabIndex = 151;
            this.EvAdres.Tag = "EvAdres";
            //
            // labelControl7
            //
            this.labelControl7.Location = new System.Drawing.Point(15, 17);
            this.labelControl7.Name = "labelControl7";
            this.labelControl7.Size = new System.Drawing.Size(51, 13);
            this.labelControl7.TabIndex = 150;
            this.labelControl7.Text = "Ev adresi :";
            //
            // TabFirma
            //
            this.TabFirma.Controls.Add(this.UyelikKategorisi);
            this.TabFirma.Controls.Add(this.labelControl51);
            this.TabFirma.Controls.Add(this.Yapisi);
            this.TabFirma.Controls.Add(this.labelControl50);
            this.TabFirma.Controls.Add(this.Olcek);
            this.TabFirma.Controls.Add(this.labelControl49);
            this.TabFirma.Controls.Add(this.Sektoru);
            this.TabFirma.Controls.Add(this.labelControl48);
            this.TabFirma.Controls.Add(this.tableLayoutPanel4);
            this.TabFirma.Controls.Add(this.CalistigiKurum);
            this.TabFirma.Controls.Add(this.labelControl15);
            this.TabFirma.Name = "TabFirma";
            this.TabFirma.Size = new System.Drawing.Size(993, 144);
            this.TabFirma.Text = "FİRMA";
            //
            // UyelikKategorisi
            //
            this.UyelikKategorisi.Location = new System.Drawing.Point(607, 100);
            this.UyelikKategorisi.MenuManager = this.BarMenu;
            this.UyelikKategorisi.Name = "UyelikKategorisi";
            this.UyelikKategorisi.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.UyelikKategorisi.Size = new System.Drawing.Size(377, 20);
            this.UyelikKategorisi.TabIndex = 151;
            this.UyelikKategorisi.Tag = "UyelikKategorisi";
            this.UyelikKategorisi.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.Firma_ButtonClick);
            //
            // labelControl51
            //
            this.labelControl51.Location = new System.Drawing.Point(513, 103);
            this.labelControl51.Name = "labelControl51";
            this.labelControl51.Size = new System.Drawing.Size(85, 13);
            this.labelControl51.TabIndex = 150;
            this.labelControl51.Text = "Üyelik Kategorisi :";
            //
            // Yapisi
            //
            this.Yapisi.Location = new System.Drawing.Point(607, 77);
            this.Yapisi.MenuManager = this.BarMenu;
            this.Yapisi.Name = "Yapisi";
            this.Yapisi.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.Yapisi.Size = new System.Drawing.Size(377, 20);
            this.Yapisi.TabIndex = 149;
            this.Yapisi.Tag = "Yapisi";
            this.Yapisi.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.Firma_ButtonClick);
            //
            // labelControl50
            //
            this.labelControl50.Location = new System.Drawing.Point(513, 80);
            this.labelControl50.Name = "labelControl50";
            this.labelControl50.Size = new System.Drawing.Size(34, 13);
            this.labelControl50.TabIndex = 148;
            this.labelControl50.Text = "Yapısı :";
            //
            // Olcek
            //
            this.Olcek.Location = new System.Drawing.Point(607, 54);
            this.Olcek.MenuManager = this.BarMenu;
            this.Olcek.Name = "Olcek";
            this.Olcek.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.Olcek.Size = new System.Drawing.Size(377, 20);
            this.Olcek.TabIndex = 147;
            this.Olcek.Tag = "Olcek";
            this.Olcek.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.Firma_ButtonClick);
        }
    }
}
