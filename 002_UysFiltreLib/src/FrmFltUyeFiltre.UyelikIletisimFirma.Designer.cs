using DevExpress.XtraEditors;
using DevExpress.XtraTab;
namespace UysFiltreLib
{
    partial class FrmFltUyeFiltre
    {
        private void InitializeUyelikIletisimFirmaTabs()
        {
            DevExpress.XtraEditors.Controls.EditorButton[] editorButtonArray;
            DevExpress.XtraEditors.Controls.ImageComboBoxItem[] imageComboBoxItemArray;
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection1 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.Firmalar.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection1.AddRange(editorButtonArray);
            this.Firmalar.Properties.PopupControl = this.popupContainerFirmalar;
            ((DevExpress.XtraEditors.Repository.RepositoryItemPopupBase)this.Firmalar.Properties).PopupFormSize = new System.Drawing.Size(500, 500);
            ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.Firmalar.Properties).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard;
            ((System.Windows.Forms.Control)this.Firmalar).Size = new System.Drawing.Size(259, 20);
            ((System.Windows.Forms.Control)this.Firmalar).TabIndex = 244;
            ((DevExpress.XtraEditors.PopupBaseEdit)this.Firmalar).Popup += new System.EventHandler(this.Firmalar_Popup);
            ((DevExpress.XtraEditors.PopupBaseEdit)this.Firmalar).CloseUp += new DevExpress.XtraEditors.Controls.CloseUpEventHandler(this.Firmalar_CloseUp);
            //
            // labelControl47
            //
            ((System.Windows.Forms.Control)this.labelControl47).Location = new System.Drawing.Point(681, 6);
            ((System.Windows.Forms.Control)this.labelControl47).Name = "labelControl47";
            ((System.Windows.Forms.Control)this.labelControl47).Size = new System.Drawing.Size(33, 13);
            ((System.Windows.Forms.Control)this.labelControl47).TabIndex = 243;
            ((System.Windows.Forms.Control)this.labelControl47).Text = "Firma :";
            //
            // KararNo
            //
            ((System.Windows.Forms.Control)this.KararNo).Location = new System.Drawing.Point(368, 52);
            ((DevExpress.XtraEditors.BaseEdit)this.KararNo).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.KararNo).Name = "KararNo";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection2 = this.KararNo.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection2.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.KararNo).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.KararNo).TabIndex = 241;
            ((System.Windows.Forms.Control)this.KararNo).Tag = "KararNo";
            //
            // labelControl46
            //
            ((System.Windows.Forms.Control)this.labelControl46).Location = new System.Drawing.Point(312, 55);
            ((System.Windows.Forms.Control)this.labelControl46).Name = "labelControl46";
            ((System.Windows.Forms.Control)this.labelControl46).Size = new System.Drawing.Size(49, 13);
            ((System.Windows.Forms.Control)this.labelControl46).TabIndex = 240;
            ((System.Windows.Forms.Control)this.labelControl46).Text = "Karar No :";
            //
            // labelControl44
            //
            ((System.Windows.Forms.Control)this.labelControl44).Location = new System.Drawing.Point(318, 100);
            ((System.Windows.Forms.Control)this.labelControl44).Name = "labelControl44";
            ((System.Windows.Forms.Control)this.labelControl44).Size = new System.Drawing.Size(43, 13);
            ((System.Windows.Forms.Control)this.labelControl44).TabIndex = 236;
            ((System.Windows.Forms.Control)this.labelControl44).Text = "Temsilci :";
            //
            // Meslek
            //
            ((System.Windows.Forms.Control)this.Meslek).Location = new System.Drawing.Point(725, 91);
            ((DevExpress.XtraEditors.BaseEdit)this.Meslek).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.Meslek).Name = "Meslek";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection3 = this.Meslek.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection3.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.Meslek).Size = new System.Drawing.Size(259, 20);
            ((System.Windows.Forms.Control)this.Meslek).TabIndex = 234;
            ((System.Windows.Forms.Control)this.Meslek).Tag = "Meslek";
            //
            // labelControl22
            //
            ((System.Windows.Forms.Control)this.labelControl22).Location = new System.Drawing.Point(675, 94);
            ((System.Windows.Forms.Control)this.labelControl22).Name = "labelControl22";
            ((System.Windows.Forms.Control)this.labelControl22).Size = new System.Drawing.Size(39, 13);
            ((System.Windows.Forms.Control)this.labelControl22).TabIndex = 233;
            ((System.Windows.Forms.Control)this.labelControl22).Text = "Meslek :";
            //
            // AkademikKariyer
            //
            ((System.Windows.Forms.Control)this.AkademikKariyer).Location = new System.Drawing.Point(725, 69);
            ((DevExpress.XtraEditors.BaseEdit)this.AkademikKariyer).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.AkademikKariyer).Name = "AkademikKariyer";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection4 = this.AkademikKariyer.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection4.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.AkademikKariyer).Size = new System.Drawing.Size(259, 20);
            ((System.Windows.Forms.Control)this.AkademikKariyer).TabIndex = 232;
            ((System.Windows.Forms.Control)this.AkademikKariyer).Tag = "AkademikKariyer";
            //
            // labelControl21
            //
            ((System.Windows.Forms.Control)this.labelControl21).Location = new System.Drawing.Point(676, 72);
            ((System.Windows.Forms.Control)this.labelControl21).Name = "labelControl21";
            ((System.Windows.Forms.Control)this.labelControl21).Size = new System.Drawing.Size(38, 13);
            ((System.Windows.Forms.Control)this.labelControl21).TabIndex = 231;
            ((System.Windows.Forms.Control)this.labelControl21).Text = "Ünvan :";
            //
            // ReferansUye
            //
            ((System.Windows.Forms.Control)this.ReferansUye).Location = new System.Drawing.Point(725, 47);
            ((DevExpress.XtraEditors.BaseEdit)this.ReferansUye).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.ReferansUye).Name = "ReferansUye";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection5 = this.ReferansUye.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection5.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.ReferansUye).Size = new System.Drawing.Size(259, 20);
            ((System.Windows.Forms.Control)this.ReferansUye).TabIndex = 230;
            ((System.Windows.Forms.Control)this.ReferansUye).Tag = "ReferansUye";
            //
            // labelControl20
            //
            ((System.Windows.Forms.Control)this.labelControl20).Location = new System.Drawing.Point(642, 50);
            ((System.Windows.Forms.Control)this.labelControl20).Name = "labelControl20";
            ((System.Windows.Forms.Control)this.labelControl20).Size = new System.Drawing.Size(72, 13);
            ((System.Windows.Forms.Control)this.labelControl20).TabIndex = 229;
            ((System.Windows.Forms.Control)this.labelControl20).Text = "Referans üye :";
            //
            // YerlesimYer
            //
            ((System.Windows.Forms.Control)this.YerlesimYer).Location = new System.Drawing.Point(725, 25);
            ((DevExpress.XtraEditors.BaseEdit)this.YerlesimYer).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.YerlesimYer).Name = "YerlesimYer";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection6 = this.YerlesimYer.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection6.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.YerlesimYer).Size = new System.Drawing.Size(259, 20);
            ((System.Windows.Forms.Control)this.YerlesimYer).TabIndex = 228;
            ((System.Windows.Forms.Control)this.YerlesimYer).Tag = "YerlesimYer";
            //
            // labelControl19
            //
            ((System.Windows.Forms.Control)this.labelControl19).Location = new System.Drawing.Point(647, 28);
            ((System.Windows.Forms.Control)this.labelControl19).Name = "labelControl19";
            ((System.Windows.Forms.Control)this.labelControl19).Size = new System.Drawing.Size(67, 13);
            ((System.Windows.Forms.Control)this.labelControl19).TabIndex = 227;
            ((System.Windows.Forms.Control)this.labelControl19).Text = "Yerleşim yeri :";
            //
            // BitKararTarih
            //
            ((DevExpress.XtraEditors.BaseEdit)this.BitKararTarih).EditValue = null;
            ((System.Windows.Forms.Control)this.BitKararTarih).Location = new System.Drawing.Point(474, 74);
            ((DevExpress.XtraEditors.BaseEdit)this.BitKararTarih).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.BitKararTarih).Name = "BitKararTarih";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection7 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BitKararTarih.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection7.AddRange(editorButtonArray);
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection8 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BitKararTarih.Properties.CalendarTimeProperties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection8.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.BitKararTarih).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.BitKararTarih).TabIndex = 226;
            //
            // labelControl18
            //
            ((System.Windows.Forms.Control)this.labelControl18).Location = new System.Drawing.Point(301, 76);
            ((System.Windows.Forms.Control)this.labelControl18).Name = "labelControl18";
            ((System.Windows.Forms.Control)this.labelControl18).Size = new System.Drawing.Size(60, 13);
            ((System.Windows.Forms.Control)this.labelControl18).TabIndex = 225;
            ((System.Windows.Forms.Control)this.labelControl18).Text = "Karar Tarih :";
            //
            // BasKararTarih
            //
            ((DevExpress.XtraEditors.BaseEdit)this.BasKararTarih).EditValue = null;
            ((System.Windows.Forms.Control)this.BasKararTarih).Location = new System.Drawing.Point(368, 74);
            ((DevExpress.XtraEditors.BaseEdit)this.BasKararTarih).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.BasKararTarih).Name = "BasKararTarih";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection9 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BasKararTarih.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection9.AddRange(editorButtonArray);
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection10 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BasKararTarih.Properties.CalendarTimeProperties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection10.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.BasKararTarih).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.BasKararTarih).TabIndex = 224;
            //
            // BitUyeDurumTarih
            //
            ((DevExpress.XtraEditors.BaseEdit)this.BitUyeDurumTarih).EditValue = null;
            ((System.Windows.Forms.Control)this.BitUyeDurumTarih).Location = new System.Drawing.Point(474, 30);
            ((DevExpress.XtraEditors.BaseEdit)this.BitUyeDurumTarih).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.BitUyeDurumTarih).Name = "BitUyeDurumTarih";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection11 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BitUyeDurumTarih.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection11.AddRange(editorButtonArray);
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection12 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BitUyeDurumTarih.Properties.CalendarTimeProperties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection12.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.BitUyeDurumTarih).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.BitUyeDurumTarih).TabIndex = 223;
            //
            // labelControl17
            //
            ((System.Windows.Forms.Control)this.labelControl17).Location = new System.Drawing.Point(306, 33);
            ((System.Windows.Forms.Control)this.labelControl17).Name = "labelControl17";
            ((System.Windows.Forms.Control)this.labelControl17).Size = new System.Drawing.Size(55, 13);
            ((System.Windows.Forms.Control)this.labelControl17).TabIndex = 222;
            ((System.Windows.Forms.Control)this.labelControl17).Text = "Çıkış Tarih :";
            //
            // BasUyeDurumTarih
            //
            ((DevExpress.XtraEditors.BaseEdit)this.BasUyeDurumTarih).EditValue = null;
            ((System.Windows.Forms.Control)this.BasUyeDurumTarih).Location = new System.Drawing.Point(368, 30);
            ((DevExpress.XtraEditors.BaseEdit)this.BasUyeDurumTarih).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.BasUyeDurumTarih).Name = "BasUyeDurumTarih";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection13 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BasUyeDurumTarih.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection13.AddRange(editorButtonArray);
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection14 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BasUyeDurumTarih.Properties.CalendarTimeProperties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection14.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.BasUyeDurumTarih).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.BasUyeDurumTarih).TabIndex = 221;
            //
            // BitUyeTarih
            //
            ((DevExpress.XtraEditors.BaseEdit)this.BitUyeTarih).EditValue = null;
            ((System.Windows.Forms.Control)this.BitUyeTarih).Location = new System.Drawing.Point(474, 8);
            ((DevExpress.XtraEditors.BaseEdit)this.BitUyeTarih).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.BitUyeTarih).Name = "BitUyeTarih";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection15 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BitUyeTarih.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection15.AddRange(editorButtonArray);
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection16 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BitUyeTarih.Properties.CalendarTimeProperties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection16.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.BitUyeTarih).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.BitUyeTarih).TabIndex = 220;
            //
            // labelControl16
            //
            ((System.Windows.Forms.Control)this.labelControl16).Location = new System.Drawing.Point(299, 11);
            ((System.Windows.Forms.Control)this.labelControl16).Name = "labelControl16";
            ((System.Windows.Forms.Control)this.labelControl16).Size = new System.Drawing.Size(62, 13);
            ((System.Windows.Forms.Control)this.labelControl16).TabIndex = 219;
            ((System.Windows.Forms.Control)this.labelControl16).Text = "Üyelik Tarih :";
            //
            // BasUyeTarih
            //
            ((DevExpress.XtraEditors.BaseEdit)this.BasUyeTarih).EditValue = null;
            ((System.Windows.Forms.Control)this.BasUyeTarih).Location = new System.Drawing.Point(368, 8);
            ((DevExpress.XtraEditors.BaseEdit)this.BasUyeTarih).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.BasUyeTarih).Name = "BasUyeTarih";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection17 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BasUyeTarih.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection17.AddRange(editorButtonArray);
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection18 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.BasUyeTarih.Properties.CalendarTimeProperties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection18.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.BasUyeTarih).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.BasUyeTarih).TabIndex = 218;
            //
            // labelControl6
            //
            ((System.Windows.Forms.Control)this.labelControl6).Location = new System.Drawing.Point(13, 124);
            ((System.Windows.Forms.Control)this.labelControl6).Name = "labelControl6";
            ((System.Windows.Forms.Control)this.labelControl6).Size = new System.Drawing.Size(60, 13);
            ((System.Windows.Forms.Control)this.labelControl6).TabIndex = 217;
            ((System.Windows.Forms.Control)this.labelControl6).Text = "Üye Görevi :";
            //
            // labelControl5
            //
            ((System.Windows.Forms.Control)this.labelControl5).Location = new System.Drawing.Point(15, 101);
            ((System.Windows.Forms.Control)this.labelControl5).Name = "labelControl5";
            ((System.Windows.Forms.Control)this.labelControl5).Size = new System.Drawing.Size(58, 13);
            ((System.Windows.Forms.Control)this.labelControl5).TabIndex = 216;
            ((System.Windows.Forms.Control)this.labelControl5).Text = "Üye Grubu :";
            //
            // UyeGrupId
            //
            ((DevExpress.XtraEditors.BaseEdit)this.UyeGrupId).EditValue = "";
            ((System.Windows.Forms.Control)this.UyeGrupId).Location = new System.Drawing.Point(82, 98);
            ((System.Windows.Forms.Control)this.UyeGrupId).Name = "UyeGrupId";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection19 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.UyeGrupId.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection19.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.UyeGrupId.Properties).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.UyeGrupId.Properties.DisplayMember = "UyeGrupAd";
            this.UyeGrupId.Properties.DropDownRows = 15;
            ((DevExpress.XtraEditors.Repository.RepositoryItemPopupBase)this.UyeGrupId.Properties).PopupFormSize = new System.Drawing.Size(300, 400);
            this.UyeGrupId.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.UyeGrupId.Properties.ValueMember = "UyeGrupID";
            ((System.Windows.Forms.Control)this.UyeGrupId).Size = new System.Drawing.Size(192, 20);
            ((System.Windows.Forms.Control)this.UyeGrupId).TabIndex = 214;
            ((System.Windows.Forms.Control)this.UyeGrupId).Tag = "UyeGrupID";
            ((DevExpress.XtraEditors.BaseControl)this.UyeGrupId).ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information;
            ((DevExpress.XtraEditors.BaseControl)this.UyeGrupId).ToolTipTitle = "Sağ Tuşa Tıklayarak Aktif Değer Olarak Ayarlayabilirsiniz";
            //
            // UyeGorevId
            //
            ((System.Windows.Forms.Control)this.UyeGorevId).Location = new System.Drawing.Point(82, 121);
            ((System.Windows.Forms.Control)this.UyeGorevId).Name = "UyeGorevId";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection20 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.UyeGorevId.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection20.AddRange(editorButtonArray);
            this.UyeGorevId.Properties.DisplayMember = "UyeGorevAd";
            ((DevExpress.XtraEditors.Repository.RepositoryItemPopupBase)this.UyeGorevId.Properties).PopupFormSize = new System.Drawing.Size(300, 400);
            this.UyeGorevId.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.UyeGorevId.Properties.ValueMember = "UyeGorevID";
            ((System.Windows.Forms.Control)this.UyeGorevId).Size = new System.Drawing.Size(192, 20);
            ((System.Windows.Forms.Control)this.UyeGorevId).TabIndex = 215;
            ((System.Windows.Forms.Control)this.UyeGorevId).Tag = "UyeGorevID";
            //
            // labelControl4
            //
            ((System.Windows.Forms.Control)this.labelControl4).Location = new System.Drawing.Point(7, 78);
            ((System.Windows.Forms.Control)this.labelControl4).Name = "labelControl4";
            ((System.Windows.Forms.Control)this.labelControl4).Size = new System.Drawing.Size(66, 13);
            ((System.Windows.Forms.Control)this.labelControl4).TabIndex = 213;
            ((System.Windows.Forms.Control)this.labelControl4).Text = "Üye Durumu :";
            //
            // UyeDurumId
            //
            ((DevExpress.XtraEditors.BaseEdit)this.UyeDurumId).EditValue = "";
            ((System.Windows.Forms.Control)this.UyeDurumId).Location = new System.Drawing.Point(82, 75);
            ((System.Windows.Forms.Control)this.UyeDurumId).Name = "UyeDurumId";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection21 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.UyeDurumId.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection21.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.UyeDurumId.Properties).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.UyeDurumId.Properties.DisplayMember = "UyeDurumAd";
            this.UyeDurumId.Properties.DropDownRows = 15;
            ((DevExpress.XtraEditors.Repository.RepositoryItemPopupBase)this.UyeDurumId.Properties).PopupFormSize = new System.Drawing.Size(300, 400);
            this.UyeDurumId.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.UyeDurumId.Properties.ValueMember = "UyeDurumID";
            ((System.Windows.Forms.Control)this.UyeDurumId).Size = new System.Drawing.Size(192, 20);
            ((System.Windows.Forms.Control)this.UyeDurumId).TabIndex = 212;
            ((System.Windows.Forms.Control)this.UyeDurumId).Tag = "UyeDurumID";
            ((DevExpress.XtraEditors.BaseControl)this.UyeDurumId).ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information;
            ((DevExpress.XtraEditors.BaseControl)this.UyeDurumId).ToolTipTitle = "Sağ Tuşa Tıklayarak Aktif Değer Olarak Ayarlayabilirsiniz";
            //
            // Soyad
            //
            ((System.Windows.Forms.Control)this.Soyad).Location = new System.Drawing.Point(82, 52);
            ((DevExpress.XtraEditors.BaseEdit)this.Soyad).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.Soyad).Name = "Soyad";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection22 = this.Soyad.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection22.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.Soyad).Size = new System.Drawing.Size(192, 20);
            ((System.Windows.Forms.Control)this.Soyad).TabIndex = 122;
            ((System.Windows.Forms.Control)this.Soyad).Tag = "Soyad";
            //
            // labelControl3
            //
            ((System.Windows.Forms.Control)this.labelControl3).Location = new System.Drawing.Point(36, 55);
            ((System.Windows.Forms.Control)this.labelControl3).Name = "labelControl3";
            ((System.Windows.Forms.Control)this.labelControl3).Size = new System.Drawing.Size(37, 13);
            ((System.Windows.Forms.Control)this.labelControl3).TabIndex = 121;
            ((System.Windows.Forms.Control)this.labelControl3).Text = "Soyad :";
            //
            // Ad
            //
            ((System.Windows.Forms.Control)this.Ad).Location = new System.Drawing.Point(82, 30);
            ((DevExpress.XtraEditors.BaseEdit)this.Ad).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.Ad).Name = "Ad";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection23 = this.Ad.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection23.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.Ad).Size = new System.Drawing.Size(192, 20);
            ((System.Windows.Forms.Control)this.Ad).TabIndex = 120;
            ((System.Windows.Forms.Control)this.Ad).Tag = "Ad";
            //
            // labelControl2
            //
            ((System.Windows.Forms.Control)this.labelControl2).Location = new System.Drawing.Point(53, 33);
            ((System.Windows.Forms.Control)this.labelControl2).Name = "labelControl2";
            ((System.Windows.Forms.Control)this.labelControl2).Size = new System.Drawing.Size(20, 13);
            ((System.Windows.Forms.Control)this.labelControl2).TabIndex = 119;
            ((System.Windows.Forms.Control)this.labelControl2).Text = "Ad :";
            //
            // BitUyeNo
            //
            ((System.Windows.Forms.Control)this.BitUyeNo).Location = new System.Drawing.Point(174, 8);
            ((DevExpress.XtraEditors.BaseEdit)this.BitUyeNo).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.BitUyeNo).Name = "BitUyeNo";
            ((System.Windows.Forms.Control)this.BitUyeNo).Size = new System.Drawing.Size(100, 20);
            ((System.Windows.Forms.Control)this.BitUyeNo).TabIndex = 118;
            //
            // UyeNo
            //
            ((System.Windows.Forms.Control)this.UyeNo).Location = new System.Drawing.Point(82, 8);
            ((DevExpress.XtraEditors.BaseEdit)this.UyeNo).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.UyeNo).Name = "UyeNo";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection24 = this.UyeNo.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection24.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.UyeNo).Size = new System.Drawing.Size(86, 20);
            ((System.Windows.Forms.Control)this.UyeNo).TabIndex = 117;
            //
            // labelControl1
            //
            ((System.Windows.Forms.Control)this.labelControl1).Location = new System.Drawing.Point(31, 11);
            ((System.Windows.Forms.Control)this.labelControl1).Name = "labelControl1";
            ((System.Windows.Forms.Control)this.labelControl1).Size = new System.Drawing.Size(42, 13);
            ((System.Windows.Forms.Control)this.labelControl1).TabIndex = 116;
            ((System.Windows.Forms.Control)this.labelControl1).Text = "Üye No :";
            //
            // TabIletisimBilg
            //
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.EmailVarYok);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl76);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.CepTelVarYok);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl75);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.ChMektup);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl74);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.ChEmail);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl73);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.ChSms);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl72);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl71);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.KatalogGozuksun);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.IsAdresiSemt);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl11);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.IsAdresiIlce);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl12);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.IsAdresiIl);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl13);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.IsAdres);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl14);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.EvAdresiSemt);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl10);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.EvAdresiIlce);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl9);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.EvAdresiIl);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl8);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.EvAdres);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Controls.Add(this.labelControl7);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Name = "TabIletisimBilg";
            this.TabIletisimBilg.Size = new System.Drawing.Size(993, 144);
            ((System.Windows.Forms.Control)this.TabIletisimBilg).Text = "İLETİŞİM BİLGİLERİ";
            //
            // EmailVarYok
            //
            ((System.Windows.Forms.Control)this.EmailVarYok).Location = new System.Drawing.Point(900, 37);
            ((DevExpress.XtraEditors.BaseEdit)this.EmailVarYok).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.EmailVarYok).Name = "EmailVarYok";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection25 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.EmailVarYok.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection25.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItemComboBox)this.EmailVarYok.Properties).DropDownRows = 20;
            DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection imageComboBoxItemCollection1 = this.EmailVarYok.Properties.Items;
            imageComboBoxItemArray = new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olanlar", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olmayanlar", 0, -1)};
            imageComboBoxItemCollection1.AddRange(imageComboBoxItemArray);
            ((System.Windows.Forms.Control)this.EmailVarYok).Size = new System.Drawing.Size(90, 20);
            ((System.Windows.Forms.Control)this.EmailVarYok).TabIndex = 260;
            //
            // labelControl76
            //
            ((System.Windows.Forms.Control)this.labelControl76).Location = new System.Drawing.Point(830, 40);
            ((System.Windows.Forms.Control)this.labelControl76).Name = "labelControl76";
            ((System.Windows.Forms.Control)this.labelControl76).Size = new System.Drawing.Size(64, 13);
            ((System.Windows.Forms.Control)this.labelControl76).TabIndex = 259;
            ((System.Windows.Forms.Control)this.labelControl76).Text = "Email Adresi :";
            //
            // CepTelVarYok
            //
            ((System.Windows.Forms.Control)this.CepTelVarYok).Location = new System.Drawing.Point(900, 14);
            ((DevExpress.XtraEditors.BaseEdit)this.CepTelVarYok).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.CepTelVarYok).Name = "CepTelVarYok";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection26 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.CepTelVarYok.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection26.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItemComboBox)this.CepTelVarYok.Properties).DropDownRows = 20;
            DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection imageComboBoxItemCollection2 = this.CepTelVarYok.Properties.Items;
            imageComboBoxItemArray = new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olanlar", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Olmayanlar", 0, -1)};
            imageComboBoxItemCollection2.AddRange(imageComboBoxItemArray);
            ((System.Windows.Forms.Control)this.CepTelVarYok).Size = new System.Drawing.Size(90, 20);
            ((System.Windows.Forms.Control)this.CepTelVarYok).TabIndex = 258;
            //
            // labelControl75
            //
            ((System.Windows.Forms.Control)this.labelControl75).Location = new System.Drawing.Point(827, 17);
            ((System.Windows.Forms.Control)this.labelControl75).Name = "labelControl75";
            ((System.Windows.Forms.Control)this.labelControl75).Size = new System.Drawing.Size(71, 13);
            ((System.Windows.Forms.Control)this.labelControl75).TabIndex = 257;
            ((System.Windows.Forms.Control)this.labelControl75).Text = "Cep Telefonu :";
            //
            // ChMektup
            //
            ((System.Windows.Forms.Control)this.ChMektup).Location = new System.Drawing.Point(731, 81);
            ((DevExpress.XtraEditors.BaseEdit)this.ChMektup).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.ChMektup).Name = "ChMektup";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection27 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.ChMektup.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection27.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItemComboBox)this.ChMektup.Properties).DropDownRows = 20;
            DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection imageComboBoxItemCollection3 = this.ChMektup.Properties.Items;
            imageComboBoxItemArray = new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)};
            imageComboBoxItemCollection3.AddRange(imageComboBoxItemArray);
            ((System.Windows.Forms.Control)this.ChMektup).Size = new System.Drawing.Size(90, 20);
            ((System.Windows.Forms.Control)this.ChMektup).TabIndex = 256;
            //
            // labelControl74
            //
            ((System.Windows.Forms.Control)this.labelControl74).Location = new System.Drawing.Point(564, 85);
            ((System.Windows.Forms.Control)this.labelControl74).Name = "labelControl74";
            ((System.Windows.Forms.Control)this.labelControl74).Size = new System.Drawing.Size(96, 13);
            ((System.Windows.Forms.Control)this.labelControl74).TabIndex = 255;
            ((System.Windows.Forms.Control)this.labelControl74).Text = "Mektup Gidecekler.?";
            //
            // ChEmail
            //
            ((System.Windows.Forms.Control)this.ChEmail).Location = new System.Drawing.Point(731, 58);
            ((DevExpress.XtraEditors.BaseEdit)this.ChEmail).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.ChEmail).Name = "ChEmail";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection28 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.ChEmail.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection28.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItemComboBox)this.ChEmail.Properties).DropDownRows = 20;
            DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection imageComboBoxItemCollection4 = this.ChEmail.Properties.Items;
            imageComboBoxItemArray = new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)};
            imageComboBoxItemCollection4.AddRange(imageComboBoxItemArray);
            ((System.Windows.Forms.Control)this.ChEmail).Size = new System.Drawing.Size(90, 20);
            ((System.Windows.Forms.Control)this.ChEmail).TabIndex = 254;
            //
            // labelControl73
            //
            ((System.Windows.Forms.Control)this.labelControl73).Location = new System.Drawing.Point(564, 62);
            ((System.Windows.Forms.Control)this.labelControl73).Name = "labelControl73";
            ((System.Windows.Forms.Control)this.labelControl73).Size = new System.Drawing.Size(85, 13);
            ((System.Windows.Forms.Control)this.labelControl73).TabIndex = 253;
            ((System.Windows.Forms.Control)this.labelControl73).Text = "Email Gidecekler.?";
            //
            // ChSms
            //
            ((System.Windows.Forms.Control)this.ChSms).Location = new System.Drawing.Point(731, 36);
            ((DevExpress.XtraEditors.BaseEdit)this.ChSms).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.ChSms).Name = "ChSms";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection29 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.ChSms.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection29.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItemComboBox)this.ChSms.Properties).DropDownRows = 20;
            DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection imageComboBoxItemCollection5 = this.ChSms.Properties.Items;
            imageComboBoxItemArray = new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)};
            imageComboBoxItemCollection5.AddRange(imageComboBoxItemArray);
            ((System.Windows.Forms.Control)this.ChSms).Size = new System.Drawing.Size(90, 20);
            ((System.Windows.Forms.Control)this.ChSms).TabIndex = 252;
            //
            // labelControl72
            //
            ((System.Windows.Forms.Control)this.labelControl72).Location = new System.Drawing.Point(564, 40);
            ((System.Windows.Forms.Control)this.labelControl72).Name = "labelControl72";
            ((System.Windows.Forms.Control)this.labelControl72).Size = new System.Drawing.Size(79, 13);
            ((System.Windows.Forms.Control)this.labelControl72).TabIndex = 251;
            ((System.Windows.Forms.Control)this.labelControl72).Text = "Sms Gidecekler ?";
            //
            // labelControl71
            //
            ((System.Windows.Forms.Control)this.labelControl71).Location = new System.Drawing.Point(564, 17);
            ((System.Windows.Forms.Control)this.labelControl71).Name = "labelControl71";
            ((System.Windows.Forms.Control)this.labelControl71).Size = new System.Drawing.Size(161, 13);
            ((System.Windows.Forms.Control)this.labelControl71).TabIndex = 249;
            ((System.Windows.Forms.Control)this.labelControl71).Text = "Bilgilerimi Dernek Üyeleri Görsün.?";
            //
            // KatalogGozuksun
            //
            ((System.Windows.Forms.Control)this.KatalogGozuksun).Location = new System.Drawing.Point(731, 14);
            ((DevExpress.XtraEditors.BaseEdit)this.KatalogGozuksun).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.KatalogGozuksun).Name = "KatalogGozuksun";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection30 = ((DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)this.KatalogGozuksun.Properties).Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)};
            editorButtonCollection30.AddRange(editorButtonArray);
            ((DevExpress.XtraEditors.Repository.RepositoryItemComboBox)this.KatalogGozuksun.Properties).DropDownRows = 20;
            DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection imageComboBoxItemCollection6 = this.KatalogGozuksun.Properties.Items;
            imageComboBoxItemArray = new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", null, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Evet", 1, -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hayır", 0, -1)};
            imageComboBoxItemCollection6.AddRange(imageComboBoxItemArray);
            ((System.Windows.Forms.Control)this.KatalogGozuksun).Size = new System.Drawing.Size(90, 20);
            ((System.Windows.Forms.Control)this.KatalogGozuksun).TabIndex = 248;
            //
            // IsAdresiSemt
            //
            ((System.Windows.Forms.Control)this.IsAdresiSemt).Location = new System.Drawing.Point(368, 83);
            ((DevExpress.XtraEditors.BaseEdit)this.IsAdresiSemt).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.IsAdresiSemt).Name = "IsAdresiSemt";
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.IsAdresiSemt.Properties).Appearance.BackColor = System.Drawing.Color.White;
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.IsAdresiSemt.Properties).Appearance.Options.UseBackColor = true;
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection31 = this.IsAdresiSemt.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection31.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.IsAdresiSemt).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.IsAdresiSemt).TabIndex = 165;
            ((System.Windows.Forms.Control)this.IsAdresiSemt).Tag = "IsAdresiSemt";
            //
            // labelControl11
            //
            ((System.Windows.Forms.Control)this.labelControl11).Location = new System.Drawing.Point(291, 86);
            ((System.Windows.Forms.Control)this.labelControl11).Name = "labelControl11";
            ((System.Windows.Forms.Control)this.labelControl11).Size = new System.Drawing.Size(31, 13);
            ((System.Windows.Forms.Control)this.labelControl11).TabIndex = 164;
            ((System.Windows.Forms.Control)this.labelControl11).Text = "Semt :";
            //
            // IsAdresiIlce
            //
            ((System.Windows.Forms.Control)this.IsAdresiIlce).Location = new System.Drawing.Point(368, 60);
            ((DevExpress.XtraEditors.BaseEdit)this.IsAdresiIlce).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.IsAdresiIlce).Name = "IsAdresiIlce";
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.IsAdresiIlce.Properties).Appearance.BackColor = System.Drawing.Color.White;
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.IsAdresiIlce.Properties).Appearance.Options.UseBackColor = true;
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection32 = this.IsAdresiIlce.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection32.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.IsAdresiIlce).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.IsAdresiIlce).TabIndex = 163;
            ((System.Windows.Forms.Control)this.IsAdresiIlce).Tag = "IsAdresiIlce";
            //
            // labelControl12
            //
            ((System.Windows.Forms.Control)this.labelControl12).Location = new System.Drawing.Point(291, 63);
            ((System.Windows.Forms.Control)this.labelControl12).Name = "labelControl12";
            ((System.Windows.Forms.Control)this.labelControl12).Size = new System.Drawing.Size(24, 13);
            ((System.Windows.Forms.Control)this.labelControl12).TabIndex = 162;
            ((System.Windows.Forms.Control)this.labelControl12).Text = "İlçe :";
            //
            // IsAdresiIl
            //
            ((System.Windows.Forms.Control)this.IsAdresiIl).Location = new System.Drawing.Point(368, 37);
            ((DevExpress.XtraEditors.BaseEdit)this.IsAdresiIl).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.IsAdresiIl).Name = "IsAdresiIl";
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.IsAdresiIl.Properties).Appearance.BackColor = System.Drawing.Color.White;
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.IsAdresiIl.Properties).Appearance.Options.UseBackColor = true;
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection33 = this.IsAdresiIl.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection33.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.IsAdresiIl).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.IsAdresiIl).TabIndex = 161;
            ((System.Windows.Forms.Control)this.IsAdresiIl).Tag = "IsAdresiIl";
            //
            // labelControl13
            //
            ((System.Windows.Forms.Control)this.labelControl13).Location = new System.Drawing.Point(291, 40);
            ((System.Windows.Forms.Control)this.labelControl13).Name = "labelControl13";
            ((System.Windows.Forms.Control)this.labelControl13).Size = new System.Drawing.Size(13, 13);
            ((System.Windows.Forms.Control)this.labelControl13).TabIndex = 160;
            ((System.Windows.Forms.Control)this.labelControl13).Text = "İl :";
            //
            // IsAdres
            //
            ((System.Windows.Forms.Control)this.IsAdres).Location = new System.Drawing.Point(368, 14);
            ((DevExpress.XtraEditors.BaseEdit)this.IsAdres).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.IsAdres).Name = "IsAdres";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection34 = this.IsAdres.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection34.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.IsAdres).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.IsAdres).TabIndex = 159;
            ((System.Windows.Forms.Control)this.IsAdres).Tag = "IsAdres";
            //
            // labelControl14
            //
            ((System.Windows.Forms.Control)this.labelControl14).Location = new System.Drawing.Point(291, 17);
            ((System.Windows.Forms.Control)this.labelControl14).Name = "labelControl14";
            ((System.Windows.Forms.Control)this.labelControl14).Size = new System.Drawing.Size(51, 13);
            ((System.Windows.Forms.Control)this.labelControl14).TabIndex = 158;
            ((System.Windows.Forms.Control)this.labelControl14).Text = "Ev adresi :";
            //
            // EvAdresiSemt
            //
            ((System.Windows.Forms.Control)this.EvAdresiSemt).Location = new System.Drawing.Point(93, 83);
            ((DevExpress.XtraEditors.BaseEdit)this.EvAdresiSemt).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.EvAdresiSemt).Name = "EvAdresiSemt";
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.EvAdresiSemt.Properties).Appearance.BackColor = System.Drawing.Color.White;
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.EvAdresiSemt.Properties).Appearance.Options.UseBackColor = true;
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection35 = this.EvAdresiSemt.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection35.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.EvAdresiSemt).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.EvAdresiSemt).TabIndex = 157;
            ((System.Windows.Forms.Control)this.EvAdresiSemt).Tag = "EvAdresiSemt";
            //
            // labelControl10
            //
            ((System.Windows.Forms.Control)this.labelControl10).Location = new System.Drawing.Point(15, 86);
            ((System.Windows.Forms.Control)this.labelControl10).Name = "labelControl10";
            ((System.Windows.Forms.Control)this.labelControl10).Size = new System.Drawing.Size(31, 13);
            ((System.Windows.Forms.Control)this.labelControl10).TabIndex = 156;
            ((System.Windows.Forms.Control)this.labelControl10).Text = "Semt :";
            //
            // EvAdresiIlce
            //
            ((System.Windows.Forms.Control)this.EvAdresiIlce).Location = new System.Drawing.Point(93, 60);
            ((DevExpress.XtraEditors.BaseEdit)this.EvAdresiIlce).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.EvAdresiIlce).Name = "EvAdresiIlce";
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.EvAdresiIlce.Properties).Appearance.BackColor = System.Drawing.Color.White;
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.EvAdresiIlce.Properties).Appearance.Options.UseBackColor = true;
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection36 = this.EvAdresiIlce.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection36.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.EvAdresiIlce).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.EvAdresiIlce).TabIndex = 155;
            ((System.Windows.Forms.Control)this.EvAdresiIlce).Tag = "EvAdresiIlce";
            //
            // labelControl9
            //
            ((System.Windows.Forms.Control)this.labelControl9).Location = new System.Drawing.Point(15, 63);
            ((System.Windows.Forms.Control)this.labelControl9).Name = "labelControl9";
            ((System.Windows.Forms.Control)this.labelControl9).Size = new System.Drawing.Size(24, 13);
            ((System.Windows.Forms.Control)this.labelControl9).TabIndex = 154;
            ((System.Windows.Forms.Control)this.labelControl9).Text = "İlçe :";
            //
            // EvAdresiIl
            //
            ((System.Windows.Forms.Control)this.EvAdresiIl).Location = new System.Drawing.Point(93, 37);
            ((DevExpress.XtraEditors.BaseEdit)this.EvAdresiIl).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.EvAdresiIl).Name = "EvAdresiIl";
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.EvAdresiIl.Properties).Appearance.BackColor = System.Drawing.Color.White;
            ((DevExpress.XtraEditors.Repository.RepositoryItem)this.EvAdresiIl.Properties).Appearance.Options.UseBackColor = true;
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection37 = this.EvAdresiIl.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection37.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.EvAdresiIl).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.EvAdresiIl).TabIndex = 153;
            ((System.Windows.Forms.Control)this.EvAdresiIl).Tag = "EvAdresiIl";
            //
            // labelControl8
            //
            ((System.Windows.Forms.Control)this.labelControl8).Location = new System.Drawing.Point(15, 40);
            ((System.Windows.Forms.Control)this.labelControl8).Name = "labelControl8";
            ((System.Windows.Forms.Control)this.labelControl8).Size = new System.Drawing.Size(13, 13);
            ((System.Windows.Forms.Control)this.labelControl8).TabIndex = 152;
            ((System.Windows.Forms.Control)this.labelControl8).Text = "İl :";
            //
            // EvAdres
            //
            ((System.Windows.Forms.Control)this.EvAdres).Location = new System.Drawing.Point(93, 14);
            ((DevExpress.XtraEditors.BaseEdit)this.EvAdres).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.EvAdres).Name = "EvAdres";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection38 = this.EvAdres.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection38.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.EvAdres).Size = new System.Drawing.Size(180, 20);
            ((System.Windows.Forms.Control)this.EvAdres).TabIndex = 151;
            ((System.Windows.Forms.Control)this.EvAdres).Tag = "EvAdres";
            //
            // labelControl7
            //
            ((System.Windows.Forms.Control)this.labelControl7).Location = new System.Drawing.Point(15, 17);
            ((System.Windows.Forms.Control)this.labelControl7).Name = "labelControl7";
            ((System.Windows.Forms.Control)this.labelControl7).Size = new System.Drawing.Size(51, 13);
            ((System.Windows.Forms.Control)this.labelControl7).TabIndex = 150;
            ((System.Windows.Forms.Control)this.labelControl7).Text = "Ev adresi :";
            //
            // TabFirma
            //
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.UyelikKategorisi);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.labelControl51);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.Yapisi);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.labelControl50);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.Olcek);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.labelControl49);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.Sektoru);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.labelControl48);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.tableLayoutPanel4);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.CalistigiKurum);
            ((System.Windows.Forms.Control)this.TabFirma).Controls.Add(this.labelControl15);
            ((System.Windows.Forms.Control)this.TabFirma).Name = "TabFirma";
            this.TabFirma.Size = new System.Drawing.Size(993, 144);
            ((System.Windows.Forms.Control)this.TabFirma).Text = "FİRMA";
            //
            // UyelikKategorisi
            //
            ((System.Windows.Forms.Control)this.UyelikKategorisi).Location = new System.Drawing.Point(607, 100);
            ((DevExpress.XtraEditors.BaseEdit)this.UyelikKategorisi).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.UyelikKategorisi).Name = "UyelikKategorisi";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection39 = this.UyelikKategorisi.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection39.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.UyelikKategorisi).Size = new System.Drawing.Size(377, 20);
            ((System.Windows.Forms.Control)this.UyelikKategorisi).TabIndex = 151;
            ((System.Windows.Forms.Control)this.UyelikKategorisi).Tag = "UyelikKategorisi";
            this.UyelikKategorisi.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.Firma_ButtonClick);
            //
            // labelControl51
            //
            ((System.Windows.Forms.Control)this.labelControl51).Location = new System.Drawing.Point(513, 103);
            ((System.Windows.Forms.Control)this.labelControl51).Name = "labelControl51";
            ((System.Windows.Forms.Control)this.labelControl51).Size = new System.Drawing.Size(85, 13);
            ((System.Windows.Forms.Control)this.labelControl51).TabIndex = 150;
            ((System.Windows.Forms.Control)this.labelControl51).Text = "Üyelik Kategorisi :";
            //
            // Yapisi
            //
            ((System.Windows.Forms.Control)this.Yapisi).Location = new System.Drawing.Point(607, 77);
            ((DevExpress.XtraEditors.BaseEdit)this.Yapisi).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.Yapisi).Name = "Yapisi";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection40 = this.Yapisi.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection40.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.Yapisi).Size = new System.Drawing.Size(377, 20);
            ((System.Windows.Forms.Control)this.Yapisi).TabIndex = 149;
            ((System.Windows.Forms.Control)this.Yapisi).Tag = "Yapisi";
            this.Yapisi.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.Firma_ButtonClick);
            //
            // labelControl50
            //
            ((System.Windows.Forms.Control)this.labelControl50).Location = new System.Drawing.Point(513, 80);
            ((System.Windows.Forms.Control)this.labelControl50).Name = "labelControl50";
            ((System.Windows.Forms.Control)this.labelControl50).Size = new System.Drawing.Size(34, 13);
            ((System.Windows.Forms.Control)this.labelControl50).TabIndex = 148;
            ((System.Windows.Forms.Control)this.labelControl50).Text = "Yapısı :";
            //
            // Olcek
            //
            ((System.Windows.Forms.Control)this.Olcek).Location = new System.Drawing.Point(607, 54);
            ((DevExpress.XtraEditors.BaseEdit)this.Olcek).MenuManager = this.BarMenu;
            ((System.Windows.Forms.Control)this.Olcek).Name = "Olcek";
            DevExpress.XtraEditors.Controls.EditorButtonCollection editorButtonCollection41 = this.Olcek.Properties.Buttons;
            editorButtonArray = new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()};
            editorButtonCollection41.AddRange(editorButtonArray);
            ((System.Windows.Forms.Control)this.Olcek).Size = new System.Drawing.Size(377, 20);
            ((System.Windows.Forms.Control)this.Olcek).TabIndex = 147;
            ((System.Windows.Forms.Control)this.Olcek).Tag = "Olcek";
            this.Olcek.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.Firma_ButtonClick);
        }
    }
}
