using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Imaging;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Xpo;
using DevExpress.XtraEditors;
using DevExpress.XtraBars;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraTreeList;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using DevExpress.Data;
using DevExpress.Data.Filtering;


namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre
    {
        /// <summary>
        /// Final layout step: the EndInit and ResumeLayout calls must stay after all column, button
        /// and menu settings.
        /// </summary>
        private void InitializeGridColumnsAndEndLayout()
        {
            this.colIsAdresiSemt.Name = "colIsAdresiSemt";
            //
            // colIsPostaKod
            //
            this.colIsPostaKod.AppearanceHeader.Options.UseTextOptions = true;
            this.colIsPostaKod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colIsPostaKod.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colIsPostaKod.Caption = "İş Posta Kod";
            this.colIsPostaKod.FieldName = "IsPostaKod";
            this.colIsPostaKod.Name = "colIsPostaKod";
            this.colIsPostaKod.OptionsColumn.AllowEdit = false;
            // 
            // colDogumYeri
            // 
            this.colDogumYeri.AppearanceHeader.Options.UseTextOptions = true;
            this.colDogumYeri.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colDogumYeri.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colDogumYeri.Caption = "Doğum Yeri";
            this.colDogumYeri.FieldName = "DogumYeri";
            this.colDogumYeri.Name = "colDogumYeri";
            this.colDogumYeri.OptionsColumn.AllowEdit = false;
            // 
            // colDogumTarih
            // 
            this.colDogumTarih.AppearanceHeader.Options.UseTextOptions = true;
            this.colDogumTarih.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colDogumTarih.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colDogumTarih.Caption = "Doğum Tarihi";
            this.colDogumTarih.FieldName = "DogumTarih";
            this.colDogumTarih.Name = "colDogumTarih";
            this.colDogumTarih.OptionsColumn.AllowEdit = false;
            // 
            // colYas
            // 
            this.colYas.AppearanceHeader.Options.UseTextOptions = true;
            this.colYas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colYas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colYas.Caption = "Yaş";
            this.colYas.FieldName = "Yas";
            this.colYas.Name = "colYas";
            this.colYas.OptionsColumn.AllowEdit = false;
            // 
            // colMedeniHali
            // 
            this.colMedeniHali.AppearanceHeader.Options.UseTextOptions = true;
            this.colMedeniHali.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colMedeniHali.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colMedeniHali.Caption = "Medeni Hali";
            this.colMedeniHali.FieldName = "MedeniHali";
            this.colMedeniHali.Name = "colMedeniHali";
            this.colMedeniHali.OptionsColumn.AllowEdit = false;
            // 
            // colMeslek
            // 
            this.colMeslek.AppearanceHeader.Options.UseTextOptions = true;
            this.colMeslek.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colMeslek.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colMeslek.Caption = "Mesleği";
            this.colMeslek.FieldName = "Meslek";
            this.colMeslek.Name = "colMeslek";
            this.colMeslek.OptionsColumn.AllowEdit = false;
            // 
            // colAskerlikDurum
            // 
            this.colAskerlikDurum.AppearanceHeader.Options.UseTextOptions = true;
            this.colAskerlikDurum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colAskerlikDurum.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colAskerlikDurum.Caption = "Askerlik Durumu";
            this.colAskerlikDurum.FieldName = "AskerlikDurum";
            this.colAskerlikDurum.Name = "colAskerlikDurum";
            this.colAskerlikDurum.OptionsColumn.AllowEdit = false;
            // 
            // colEhliyet
            // 
            this.colEhliyet.AppearanceHeader.Options.UseTextOptions = true;
            this.colEhliyet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEhliyet.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEhliyet.Caption = "Ehliyet";
            this.colEhliyet.FieldName = "Ehliyet";
            this.colEhliyet.Name = "colEhliyet";
            this.colEhliyet.OptionsColumn.AllowEdit = false;
            // 
            // colAkademikKariyer
            // 
            this.colAkademikKariyer.AppearanceHeader.Options.UseTextOptions = true;
            this.colAkademikKariyer.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colAkademikKariyer.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colAkademikKariyer.Caption = "Ünvanı";
            this.colAkademikKariyer.FieldName = "AkademikKariyer";
            this.colAkademikKariyer.Name = "colAkademikKariyer";
            this.colAkademikKariyer.OptionsColumn.AllowEdit = false;
            // 
            // colKararNo
            // 
            this.colKararNo.AppearanceHeader.Options.UseTextOptions = true;
            this.colKararNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colKararNo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colKararNo.Caption = "Karar No";
            this.colKararNo.FieldName = "KararNo";
            this.colKararNo.Name = "colKararNo";
            this.colKararNo.OptionsColumn.AllowEdit = false;
            this.colKararNo.Width = 59;
            // 
            // colKararSayfaNo
            // 
            this.colKararSayfaNo.AppearanceHeader.Options.UseTextOptions = true;
            this.colKararSayfaNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colKararSayfaNo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colKararSayfaNo.Caption = "Karar Sayfa No";
            this.colKararSayfaNo.FieldName = "KararSayfaNo";
            this.colKararSayfaNo.Name = "colKararSayfaNo";
            this.colKararSayfaNo.OptionsColumn.AllowEdit = false;
            // 
            // colUyeGorevAd
            // 
            this.colUyeGorevAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeGorevAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeGorevAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeGorevAd.Caption = "Üye Görevi";
            this.colUyeGorevAd.FieldName = "UyeGorevAd";
            this.colUyeGorevAd.Name = "colUyeGorevAd";
            this.colUyeGorevAd.OptionsColumn.AllowEdit = false;
            this.colUyeGorevAd.Visible = true;
            this.colUyeGorevAd.VisibleIndex = 9;
            // 
            // colUyeGrupAd
            // 
            this.colUyeGrupAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeGrupAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeGrupAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeGrupAd.Caption = "Üye Grubu";
            this.colUyeGrupAd.FieldName = "UyeGrupAd";
            this.colUyeGrupAd.Name = "colUyeGrupAd";
            this.colUyeGrupAd.OptionsColumn.AllowEdit = false;
            this.colUyeGrupAd.Visible = true;
            this.colUyeGrupAd.VisibleIndex = 10;
            // 
            // colUyeDurumAd
            // 
            this.colUyeDurumAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeDurumAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeDurumAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeDurumAd.Caption = "Üye Durumu";
            this.colUyeDurumAd.FieldName = "UyeDurumAd";
            this.colUyeDurumAd.Name = "colUyeDurumAd";
            this.colUyeDurumAd.OptionsColumn.AllowEdit = false;
            this.colUyeDurumAd.Visible = true;
            this.colUyeDurumAd.VisibleIndex = 8;
            // 
            // colFirmaGorev
            // 
            this.colFirmaGorev.AppearanceHeader.Options.UseTextOptions = true;
            this.colFirmaGorev.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colFirmaGorev.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colFirmaGorev.Caption = "Firma Görevi";
            this.colFirmaGorev.FieldName = "FirmaGorev";
            this.colFirmaGorev.Name = "colFirmaGorev";
            this.colFirmaGorev.OptionsColumn.AllowEdit = false;
            this.colFirmaGorev.Visible = true;
            this.colFirmaGorev.VisibleIndex = 7;
            this.colFirmaGorev.Width = 84;
            // 
            // colUBorc
            // 
            this.colUBorc.AppearanceHeader.Options.UseTextOptions = true;
            this.colUBorc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUBorc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUBorc.Caption = "Borç";
            this.colUBorc.DisplayFormat.FormatString = "c";
            this.colUBorc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.colUBorc.FieldName = "UBorc";
            this.colUBorc.Name = "colUBorc";
            this.colUBorc.OptionsColumn.AllowEdit = false;
            this.colUBorc.Summary.AddRange(new DevExpress.XtraGrid.GridSummaryItem[] {
            new DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UBorc", "{0:C}")});
            this.colUBorc.Visible = true;
            this.colUBorc.VisibleIndex = 12;
            this.colUBorc.Width = 53;
            // 
            // colUOdenen
            // 
            this.colUOdenen.AppearanceHeader.Options.UseTextOptions = true;
            this.colUOdenen.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUOdenen.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUOdenen.Caption = "Ödenen";
            this.colUOdenen.DisplayFormat.FormatString = "c";
            this.colUOdenen.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.colUOdenen.FieldName = "UOdenen";
            this.colUOdenen.Name = "colUOdenen";
            this.colUOdenen.OptionsColumn.AllowEdit = false;
            this.colUOdenen.Summary.AddRange(new DevExpress.XtraGrid.GridSummaryItem[] {
            new DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UOdenen", "{0:C}")});
            this.colUOdenen.Visible = true;
            this.colUOdenen.VisibleIndex = 13;
            this.colUOdenen.Width = 49;
            // 
            // colUBakiye
            // 
            this.colUBakiye.AppearanceHeader.Options.UseTextOptions = true;
            this.colUBakiye.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUBakiye.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUBakiye.Caption = "Kalan";
            this.colUBakiye.DisplayFormat.FormatString = "c";
            this.colUBakiye.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.colUBakiye.FieldName = "UBakiye";
            this.colUBakiye.Name = "colUBakiye";
            this.colUBakiye.OptionsColumn.AllowEdit = false;
            this.colUBakiye.Summary.AddRange(new DevExpress.XtraGrid.GridSummaryItem[] {
            new DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UBakiye", "{0:C}")});
            this.colUBakiye.Visible = true;
            this.colUBakiye.VisibleIndex = 14;
            this.colUBakiye.Width = 59;
            // 
            // colOzelAlan1
            // 
            this.colOzelAlan1.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan1.Caption = "Özel Alan 1";
            this.colOzelAlan1.FieldName = "OzelAlan1";
            this.colOzelAlan1.Name = "colOzelAlan1";
            this.colOzelAlan1.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan2
            // 
            this.colOzelAlan2.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan2.Caption = "Özel Alan 2";
            this.colOzelAlan2.FieldName = "OzelAlan2";
            this.colOzelAlan2.Name = "colOzelAlan2";
            this.colOzelAlan2.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan3
            // 
            this.colOzelAlan3.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan3.Caption = "Özel Alan 3";
            this.colOzelAlan3.FieldName = "OzelAlan3";
            this.colOzelAlan3.Name = "colOzelAlan3";
            this.colOzelAlan3.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan4
            // 
            this.colOzelAlan4.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan4.Caption = "Özel Alan 4";
            this.colOzelAlan4.FieldName = "OzelAlan4";
            this.colOzelAlan4.Name = "colOzelAlan4";
            this.colOzelAlan4.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan5
            // 
            this.colOzelAlan5.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan5.Caption = "Özel Alan 5";
            this.colOzelAlan5.FieldName = "OzelAlan5";
            this.colOzelAlan5.Name = "colOzelAlan5";
            this.colOzelAlan5.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan6
            // 
            this.colOzelAlan6.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan6.Caption = "Özel Alan 6";
            this.colOzelAlan6.FieldName = "OzelAlan6";
            this.colOzelAlan6.Name = "colOzelAlan6";
            this.colOzelAlan6.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan7
            // 
            this.colOzelAlan7.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan7.Caption = "Özel Alan 7";
            this.colOzelAlan7.FieldName = "OzelAlan7";
            this.colOzelAlan7.Name = "colOzelAlan7";
            this.colOzelAlan7.OptionsColumn.AllowEdit = false;
            this.colOzelAlan7.Width = 69;
            // 
            // colOzelAlan8
            // 
            this.colOzelAlan8.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan8.Caption = "Özel Alan 8";
            this.colOzelAlan8.FieldName = "OzelAlan8";
            this.colOzelAlan8.Name = "colOzelAlan8";
            this.colOzelAlan8.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan9
            // 
            this.colOzelAlan9.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan9.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan9.Caption = "Özel Alan 9";
            this.colOzelAlan9.FieldName = "OzelAlan9";
            this.colOzelAlan9.Name = "colOzelAlan9";
            this.colOzelAlan9.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan10
            // 
            this.colOzelAlan10.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan10.Caption = "Özel Alan 10";
            this.colOzelAlan10.FieldName = "OzelAlan10";
            this.colOzelAlan10.Name = "colOzelAlan10";
            this.colOzelAlan10.OptionsColumn.AllowEdit = false;
            // 
            // colSubeAd
            // 
            this.colSubeAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colSubeAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colSubeAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colSubeAd.Caption = "Temsilcisi";
            this.colSubeAd.FieldName = "SubeAd";
            this.colSubeAd.Name = "colSubeAd";
            this.colSubeAd.OptionsColumn.AllowEdit = false;
            // 
            // colDernekAd
            // 
            this.colDernekAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colDernekAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colDernekAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colDernekAd.Caption = "Dernek Adı";
            this.colDernekAd.FieldName = "DernekAd";
            this.colDernekAd.Name = "colDernekAd";
            this.colDernekAd.OptionsColumn.AllowEdit = false;
            this.colDernekAd.Width = 240;
            // 
            // colReferansUye
            // 
            this.colReferansUye.AppearanceHeader.Options.UseTextOptions = true;
            this.colReferansUye.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colReferansUye.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colReferansUye.Caption = "Referans Üye-1";
            this.colReferansUye.FieldName = "ReferansUye";
            this.colReferansUye.Name = "colReferansUye";
            this.colReferansUye.OptionsColumn.AllowEdit = false;
            // 
            // colYerlesimYer
            // 
            this.colYerlesimYer.AppearanceHeader.Options.UseTextOptions = true;
            this.colYerlesimYer.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colYerlesimYer.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colYerlesimYer.Caption = "Yerleşim Yeri";
            this.colYerlesimYer.FieldName = "YerlesimYer";
            this.colYerlesimYer.Name = "colYerlesimYer";
            this.colYerlesimYer.OptionsColumn.AllowEdit = false;
            // 
            // colUyelikGunSayi
            // 
            this.colUyelikGunSayi.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyelikGunSayi.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyelikGunSayi.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyelikGunSayi.Caption = "Kaç Günlük Üye";
            this.colUyelikGunSayi.FieldName = "UyelikGunSayi";
            this.colUyelikGunSayi.Name = "colUyelikGunSayi";
            this.colUyelikGunSayi.OptionsColumn.AllowEdit = false;
            this.colUyelikGunSayi.Width = 84;
            // 
            // colCalistigiKurum
            // 
            this.colCalistigiKurum.AppearanceHeader.Options.UseTextOptions = true;
            this.colCalistigiKurum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colCalistigiKurum.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colCalistigiKurum.Caption = "Çalıştığı Kurum";
            this.colCalistigiKurum.FieldName = "CalistigiKurum";
            this.colCalistigiKurum.Name = "colCalistigiKurum";
            this.colCalistigiKurum.OptionsColumn.AllowEdit = false;
            // 
            // colUyeDurumAyrilmaNedeni
            // 
            this.colUyeDurumAyrilmaNedeni.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeDurumAyrilmaNedeni.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeDurumAyrilmaNedeni.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeDurumAyrilmaNedeni.Caption = "Çıkış Nedeni";
            this.colUyeDurumAyrilmaNedeni.FieldName = "UyeDurumAyrilmaNedeni";
            this.colUyeDurumAyrilmaNedeni.Name = "colUyeDurumAyrilmaNedeni";
            this.colUyeDurumAyrilmaNedeni.OptionsColumn.AllowEdit = false;
            this.colUyeDurumAyrilmaNedeni.OptionsColumn.TabStop = false;
            // 
            // colUyeDurumNedeni
            // 
            this.colUyeDurumNedeni.AppearanceHeader.Options.UseTextOptions = true;
            this.colUyeDurumNedeni.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colUyeDurumNedeni.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colUyeDurumNedeni.Caption = "Çıkış Durumu";
            this.colUyeDurumNedeni.FieldName = "UyeDurumNedeni";
            this.colUyeDurumNedeni.Name = "colUyeDurumNedeni";
            this.colUyeDurumNedeni.OptionsColumn.AllowEdit = false;
            // 
            // colSektoru
            // 
            this.colSektoru.AppearanceHeader.Options.UseTextOptions = true;
            this.colSektoru.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colSektoru.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colSektoru.Caption = "Firma Sektörü";
            this.colSektoru.FieldName = "Sektoru";
            this.colSektoru.Name = "colSektoru";
            this.colSektoru.OptionsColumn.AllowEdit = false;
            // 
            // colKararTarih
            // 
            this.colKararTarih.AppearanceHeader.Options.UseTextOptions = true;
            this.colKararTarih.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colKararTarih.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colKararTarih.Caption = "Karar Tarih";
            this.colKararTarih.FieldName = "KararTarih";
            this.colKararTarih.Name = "colKararTarih";
            this.colKararTarih.OptionsColumn.AllowEdit = false;
            // 
            // colReferansUye2
            // 
            this.colReferansUye2.AppearanceHeader.Options.UseTextOptions = true;
            this.colReferansUye2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colReferansUye2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colReferansUye2.Caption = "Referans Üye-2";
            this.colReferansUye2.FieldName = "ReferansUye2";
            this.colReferansUye2.Name = "colReferansUye2";
            this.colReferansUye2.OptionsColumn.AllowEdit = false;
            // 
            // colReferansUye3
            // 
            this.colReferansUye3.Caption = "Referans Üye-3";
            this.colReferansUye3.FieldName = "ReferansUye3";
            this.colReferansUye3.Name = "colReferansUye3";
            // 
            // colAdSoyad
            // 
            this.colAdSoyad.AppearanceHeader.Options.UseTextOptions = true;
            this.colAdSoyad.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colAdSoyad.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colAdSoyad.Caption = "Ad Soyad";
            this.colAdSoyad.FieldName = "Isim";
            this.colAdSoyad.Name = "colAdSoyad";
            this.colAdSoyad.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan11
            // 
            this.colOzelAlan11.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan11.Caption = "Özel Alan 11";
            this.colOzelAlan11.FieldName = "OzelAlan11";
            this.colOzelAlan11.Name = "colOzelAlan11";
            this.colOzelAlan11.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan12
            // 
            this.colOzelAlan12.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan12.Caption = "Özel Alan 12";
            this.colOzelAlan12.FieldName = "OzelAlan12";
            this.colOzelAlan12.Name = "colOzelAlan12";
            this.colOzelAlan12.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan13
            // 
            this.colOzelAlan13.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan13.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan13.Caption = "Özel Alan 13";
            this.colOzelAlan13.FieldName = "OzelAlan13";
            this.colOzelAlan13.Name = "colOzelAlan13";
            this.colOzelAlan13.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan14
            // 
            this.colOzelAlan14.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan14.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan14.Caption = "Özel Alan 14";
            this.colOzelAlan14.FieldName = "OzelAlan14";
            this.colOzelAlan14.Name = "colOzelAlan14";
            this.colOzelAlan14.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlan15
            // 
            this.colOzelAlan15.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlan15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlan15.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlan15.Caption = "Özel Alan 15";
            this.colOzelAlan15.FieldName = "OzelAlan15";
            this.colOzelAlan15.Name = "colOzelAlan15";
            this.colOzelAlan15.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlanTarih1
            // 
            this.colOzelAlanTarih1.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlanTarih1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlanTarih1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlanTarih1.Caption = "Özel Tarih Alan 1";
            this.colOzelAlanTarih1.FieldName = "OzelAlanTarih1";
            this.colOzelAlanTarih1.Name = "colOzelAlanTarih1";
            this.colOzelAlanTarih1.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlanTarih2
            // 
            this.colOzelAlanTarih2.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlanTarih2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlanTarih2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlanTarih2.Caption = "Özel Tarih Alan 2";
            this.colOzelAlanTarih2.FieldName = "OzelAlanTarih2";
            this.colOzelAlanTarih2.Name = "colOzelAlanTarih2";
            this.colOzelAlanTarih2.OptionsColumn.AllowEdit = false;
            // 
            // colOzelAlanTarih3
            // 
            this.colOzelAlanTarih3.AppearanceHeader.Options.UseTextOptions = true;
            this.colOzelAlanTarih3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colOzelAlanTarih3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colOzelAlanTarih3.Caption = "Özel Tarih Alan 3";
            this.colOzelAlanTarih3.FieldName = "OzelAlanTarih3";
            this.colOzelAlanTarih3.Name = "colOzelAlanTarih3";
            this.colOzelAlanTarih3.OptionsColumn.AllowEdit = false;
            // 
            // colEgitimDurum
            // 
            this.colEgitimDurum.AppearanceHeader.Options.UseTextOptions = true;
            this.colEgitimDurum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEgitimDurum.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEgitimDurum.Caption = "Eğitim Durumu";
            this.colEgitimDurum.FieldName = "EgitimDurum";
            this.colEgitimDurum.Name = "colEgitimDurum";
            this.colEgitimDurum.Visible = true;
            this.colEgitimDurum.VisibleIndex = 19;
            // 
            // colEgtFakulteAd
            // 
            this.colEgtFakulteAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colEgtFakulteAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colEgtFakulteAd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colEgtFakulteAd.Caption = "Eğitim Fakülte Adı";
            this.colEgtFakulteAd.FieldName = "EgtFakulteAd";
            this.colEgtFakulteAd.Name = "colEgtFakulteAd";
            this.colEgtFakulteAd.OptionsColumn.AllowEdit = false;
            // 
            // colMezunOlduguBolum
            // 
            this.colMezunOlduguBolum.AppearanceHeader.Options.UseTextOptions = true;
            this.colMezunOlduguBolum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colMezunOlduguBolum.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colMezunOlduguBolum.Caption = "Mezun Olduğu Bölümü";
            this.colMezunOlduguBolum.FieldName = "EgtBolumAd";
            this.colMezunOlduguBolum.Name = "colMezunOlduguBolum";
            this.colMezunOlduguBolum.Visible = true;
            this.colMezunOlduguBolum.VisibleIndex = 20;
            // 
            // colMezunOlduguOkul
            // 
            this.colMezunOlduguOkul.AppearanceHeader.Options.UseTextOptions = true;
            this.colMezunOlduguOkul.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colMezunOlduguOkul.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.colMezunOlduguOkul.Caption = "Mezun Olduğu Okul(Kurum Ad)";
            this.colMezunOlduguOkul.FieldName = "EgtKurumAd";
            this.colMezunOlduguOkul.Name = "colMezunOlduguOkul";
            this.colMezunOlduguOkul.Visible = true;
            this.colMezunOlduguOkul.VisibleIndex = 21;
            // 
            // gridMezuniyetYil
            // 
            this.gridMezuniyetYil.AppearanceHeader.Options.UseTextOptions = true;
            this.gridMezuniyetYil.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.gridMezuniyetYil.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.gridMezuniyetYil.Caption = "Mezuniyet Yılı";
            this.gridMezuniyetYil.FieldName = "MezuniyetYil";
            this.gridMezuniyetYil.Name = "gridMezuniyetYil";
            this.gridMezuniyetYil.OptionsColumn.AllowEdit = false;
            // 
            // colUyeDurumID
            // 
            this.colUyeDurumID.Caption = "Gizli";
            this.colUyeDurumID.FieldName = "UyeDurumID";
            this.colUyeDurumID.Name = "colUyeDurumID";
            this.colUyeDurumID.OptionsColumn.AllowEdit = false;
            this.colUyeDurumID.OptionsColumn.ShowInCustomizationForm = false;
            // 
            // colBirlesmisKategori
            // 
            this.colBirlesmisKategori.Caption = "KATEGORİ (çoklu)";
            this.colBirlesmisKategori.FieldName = "BirlesmisKategori";
            this.colBirlesmisKategori.Name = "colBirlesmisKategori";
            this.colBirlesmisKategori.OptionsColumn.AllowEdit = false;
            // 
            // colSecim
            // 
            this.colSecim.AppearanceHeader.Options.UseTextOptions = true;
            this.colSecim.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colSecim.Caption = "Seçim";
            this.colSecim.ColumnEdit = this.ChSecim;
            this.colSecim.FieldName = "Secim";
            this.colSecim.Name = "colSecim";
            this.colSecim.Visible = true;
            this.colSecim.VisibleIndex = 0;
            // 
            // Isim
            // 
            this.Isim.Caption = "Isim";
            this.Isim.FieldName = "Isim";
            this.Isim.Name = "Isim";
            this.Isim.OptionsColumn.ShowInCustomizationForm = false;
            // 
            // panel3
            // 
            this.panel3.Controls.Add(this.CmdIptal);
            this.panel3.Controls.Add(this.CmdTamam);
            this.panel3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel3.Location = new System.Drawing.Point(3, 669);
            this.panel3.Name = "panel3";
            this.panel3.Size = new System.Drawing.Size(1005, 40);
            this.panel3.TabIndex = 3;
            // 
            // CmdIptal
            // 
            this.CmdIptal.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdIptal.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.CmdIptal.Appearance.Options.UseFont = true;
            this.CmdIptal.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdIptal.ImageIndex = 4;
            this.CmdIptal.ImageList = this.Img24x24;
            this.CmdIptal.Location = new System.Drawing.Point(927, 3);
            this.CmdIptal.Name = "CmdIptal";
            this.CmdIptal.Size = new System.Drawing.Size(75, 34);
            this.CmdIptal.TabIndex = 116;
            this.CmdIptal.Text = "İptal";
            this.CmdIptal.Click += new System.EventHandler(this.CmdIptal_Click);
            // 
            // CmdTamam
            // 
            this.CmdTamam.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdTamam.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.CmdTamam.Appearance.Options.UseFont = true;
            this.CmdTamam.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdTamam.ImageIndex = 3;
            this.CmdTamam.ImageList = this.Img24x24;
            this.CmdTamam.Location = new System.Drawing.Point(844, 3);
            this.CmdTamam.Name = "CmdTamam";
            this.CmdTamam.Size = new System.Drawing.Size(75, 34);
            this.CmdTamam.TabIndex = 115;
            this.CmdTamam.Text = "Tamam";
            this.CmdTamam.Click += new System.EventHandler(this.CmdTamam_Click);
            // 
            // SagMenu
            // 
            this.SagMenu.LinksPersistInfo.AddRange(new DevExpress.XtraBars.LinkPersistInfo[] {
            new DevExpress.XtraBars.LinkPersistInfo(this.MenuTumunuSec),
            new DevExpress.XtraBars.LinkPersistInfo(this.MenuSecimleriKaldir)});
            this.SagMenu.Manager = this.BarMenu;
            this.SagMenu.Name = "SagMenu";
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1011, 751);
            this.Controls.Add(this.tableLayoutPanel1);
            this.Controls.Add(this.barDockControl3);
            this.Controls.Add(this.barDockControl4);
            this.Controls.Add(this.barDockControl2);
            this.Controls.Add(this.barDockControl1);
            this.Name = "FrmFltUyeFiltre";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Üye Filtre";
            this.Load += new System.EventHandler(this.FrmFltUyeFiltre_Load);
            ((System.ComponentModel.ISupportInitialize)(this.ChSecim)).EndInit();
            this.tableLayoutPanel1.ResumeLayout(false);
            this.panel1.ResumeLayout(false);
            this.tableLayoutPanel3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.TabCtl)).EndInit();
            this.TabCtl.ResumeLayout(false);
            this.TabUyelikBilg.ResumeLayout(false);
            this.TabUyelikBilg.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.DernekID.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Sube.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUBakiye.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BarMenu)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KrHizliArama)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Img24x24)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.repositoryItemMarqueeProgressBar1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUBakiye.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cbBorcDurumu.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KararSayfaNo.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.popupContainerFirmalar)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Firmalar.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KararNo.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Meslek.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.AkademikKariyer.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ReferansUye.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.YerlesimYer.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitKararTarih.Properties.CalendarTimeProperties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitKararTarih.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasKararTarih.Properties.CalendarTimeProperties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasKararTarih.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeDurumTarih.Properties.CalendarTimeProperties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeDurumTarih.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeDurumTarih.Properties.CalendarTimeProperties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeDurumTarih.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeTarih.Properties.CalendarTimeProperties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeTarih.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeTarih.Properties.CalendarTimeProperties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeTarih.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeGrupId.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeGorevId.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeDurumId.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Soyad.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Ad.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeNo.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeNo.Properties)).EndInit();
            this.TabIletisimBilg.ResumeLayout(false);
            this.TabIletisimBilg.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.EmailVarYok.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.CepTelVarYok.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChMektup.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChEmail.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChSms.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KatalogGozuksun.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdresiSemt.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdresiIlce.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdresiIl.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdres.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdresiSemt.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdresiIlce.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdresiIl.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdres.Properties)).EndInit();
            this.TabFirma.ResumeLayout(false);
            this.TabFirma.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.UyelikKategorisi.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Yapisi.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Olcek.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Sektoru.Properties)).EndInit();
            this.tableLayoutPanel4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.TreeSecimler)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.CmdSecimKaldir)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.CalistigiKurum.Properties)).EndInit();
            this.TabNufusBilg.ResumeLayout(false);
            this.TabNufusBilg.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.BitYas.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Yas.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Uyrugu.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Ehliyet.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfSiraNo.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfCuzdanNo.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfCuzdanVerilisNedeni.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfCuzdanVerildigiYer.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfKayitliMahalleKoy.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfKayitliIlce.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfKayitliIl.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DogumYeri.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.AnaAd.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BabaAd.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.AskerlikDurum.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.MedeniHali.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KanGrubu.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Cinsiyet.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OncekiSoyadi.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.TcKimlikNo.Properties)).EndInit();
            this.TabOzelAlanlar.ResumeLayout(false);
            this.TabOzelAlanlar.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan15.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan14.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan13.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan12.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan11.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan10.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan9.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan8.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan7.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan6.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan5.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan4.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan3.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan2.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan1.Properties)).EndInit();
            this.TabEgitim.ResumeLayout(false);
            this.TabEgitim.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.BitEgtOkulNo.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtOkulNo.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtKurumID.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtBolumAd.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtFakulteAd.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitMezuniyetYil.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtBitYil.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtDurumId.Properties)).EndInit();
            this.TabKategoriler.ResumeLayout(false);
            this.tableLayoutPanel5.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.listBoxGrupSecim)).EndInit();
            this.panel5.ResumeLayout(false);
            this.panel5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.KategoriKriterTip.Properties)).EndInit();
            this.panel4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.Img16x16)).EndInit();
            this.panel2.ResumeLayout(false);
            this.tableLayoutPanel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.gridSecimler)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridUyeListe)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).EndInit();
            this.panel3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.SagMenu)).EndInit();
            this.ResumeLayout(false);

        }
    }
}
