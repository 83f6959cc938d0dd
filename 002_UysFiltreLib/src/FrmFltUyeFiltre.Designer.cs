#pragma warning disable 1591

namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre : System.Windows.Forms.Form
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FrmFltUyeFiltre));
            this.ChSecim = new DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit();
            this.tableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            this.panel1 = new System.Windows.Forms.Panel();
            this.tableLayoutPanel3 = new System.Windows.Forms.TableLayoutPanel();
            this.TabCtl = new DevExpress.XtraTab.XtraTabControl();
            this.TabUyelikBilg = new DevExpress.XtraTab.XtraTabPage();
            this.DernekID = new DevExpress.XtraEditors.CheckedComboBoxEdit();
            this.labelControl77 = new DevExpress.XtraEditors.LabelControl();
            this.Sube = new DevExpress.XtraEditors.CheckedComboBoxEdit();
            this.BitUBakiye = new DevExpress.XtraEditors.SpinEdit();
            this.BarMenu = new DevExpress.XtraBars.BarManager(this.components);
            this.bar1 = new DevExpress.XtraBars.Bar();
            this.CmdFiltrele = new DevExpress.XtraBars.BarButtonItem();
            this.CmdTemizle = new DevExpress.XtraBars.BarButtonItem();
            this.CmdYinele = new DevExpress.XtraBars.BarButtonItem();
            this.HizliArama = new DevExpress.XtraBars.BarEditItem();
            this.KrHizliArama = new DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit();
            this.barDockControl1 = new DevExpress.XtraBars.BarDockControl();
            this.barDockControl2 = new DevExpress.XtraBars.BarDockControl();
            this.barDockControl3 = new DevExpress.XtraBars.BarDockControl();
            this.barDockControl4 = new DevExpress.XtraBars.BarDockControl();
            this.Img24x24 = new DevExpress.Utils.ImageCollection(this.components);
            this.MenuTumunuSec = new DevExpress.XtraBars.BarButtonItem();
            this.MenuSecimleriKaldir = new DevExpress.XtraBars.BarButtonItem();
            this.repositoryItemMarqueeProgressBar1 = new DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar();
            this.BasUBakiye = new DevExpress.XtraEditors.SpinEdit();
            this.labelControl45 = new DevExpress.XtraEditors.LabelControl();
            this.cbBorcDurumu = new DevExpress.XtraEditors.ImageComboBoxEdit();
            this.KararSayfaNo = new DevExpress.XtraEditors.ButtonEdit();
            this.popupContainerFirmalar = new DevExpress.XtraEditors.PopupContainerControl();
            this.Firmalar = new DevExpress.XtraEditors.PopupContainerEdit();
            this.labelControl47 = new DevExpress.XtraEditors.LabelControl();
            this.KararNo = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl46 = new DevExpress.XtraEditors.LabelControl();
            this.labelControl44 = new DevExpress.XtraEditors.LabelControl();
            this.Meslek = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl22 = new DevExpress.XtraEditors.LabelControl();
            this.AkademikKariyer = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl21 = new DevExpress.XtraEditors.LabelControl();
            this.ReferansUye = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl20 = new DevExpress.XtraEditors.LabelControl();
            this.YerlesimYer = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl19 = new DevExpress.XtraEditors.LabelControl();
            this.BitKararTarih = new DevExpress.XtraEditors.DateEdit();
            this.labelControl18 = new DevExpress.XtraEditors.LabelControl();
            this.BasKararTarih = new DevExpress.XtraEditors.DateEdit();
            this.BitUyeDurumTarih = new DevExpress.XtraEditors.DateEdit();
            this.labelControl17 = new DevExpress.XtraEditors.LabelControl();
            this.BasUyeDurumTarih = new DevExpress.XtraEditors.DateEdit();
            this.BitUyeTarih = new DevExpress.XtraEditors.DateEdit();
            this.labelControl16 = new DevExpress.XtraEditors.LabelControl();
            this.BasUyeTarih = new DevExpress.XtraEditors.DateEdit();
            this.labelControl6 = new DevExpress.XtraEditors.LabelControl();
            this.labelControl5 = new DevExpress.XtraEditors.LabelControl();
            this.UyeGrupId = new DevExpress.XtraEditors.CheckedComboBoxEdit();
            this.UyeGorevId = new DevExpress.XtraEditors.CheckedComboBoxEdit();
            this.labelControl4 = new DevExpress.XtraEditors.LabelControl();
            this.UyeDurumId = new DevExpress.XtraEditors.CheckedComboBoxEdit();
            this.Soyad = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl3 = new DevExpress.XtraEditors.LabelControl();
            this.Ad = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl2 = new DevExpress.XtraEditors.LabelControl();
            this.BitUyeNo = new DevExpress.XtraEditors.TextEdit();
            this.UyeNo = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl1 = new DevExpress.XtraEditors.LabelControl();
            this.TabIletisimBilg = new DevExpress.XtraTab.XtraTabPage();
            this.EmailVarYok = new DevExpress.XtraEditors.ImageComboBoxEdit();
            this.labelControl76 = new DevExpress.XtraEditors.LabelControl();
            this.CepTelVarYok = new DevExpress.XtraEditors.ImageComboBoxEdit();
            this.labelControl75 = new DevExpress.XtraEditors.LabelControl();
            this.ChMektup = new DevExpress.XtraEditors.ImageComboBoxEdit();
            this.labelControl74 = new DevExpress.XtraEditors.LabelControl();
            this.ChEmail = new DevExpress.XtraEditors.ImageComboBoxEdit();
            this.labelControl73 = new DevExpress.XtraEditors.LabelControl();
            this.ChSms = new DevExpress.XtraEditors.ImageComboBoxEdit();
            this.labelControl72 = new DevExpress.XtraEditors.LabelControl();
            this.labelControl71 = new DevExpress.XtraEditors.LabelControl();
            this.KatalogGozuksun = new DevExpress.XtraEditors.ImageComboBoxEdit();
            this.IsAdresiSemt = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl11 = new DevExpress.XtraEditors.LabelControl();
            this.IsAdresiIlce = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl12 = new DevExpress.XtraEditors.LabelControl();
            this.IsAdresiIl = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl13 = new DevExpress.XtraEditors.LabelControl();
            this.IsAdres = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl14 = new DevExpress.XtraEditors.LabelControl();
            this.EvAdresiSemt = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl10 = new DevExpress.XtraEditors.LabelControl();
            this.EvAdresiIlce = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl9 = new DevExpress.XtraEditors.LabelControl();
            this.EvAdresiIl = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl8 = new DevExpress.XtraEditors.LabelControl();
            this.EvAdres = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl7 = new DevExpress.XtraEditors.LabelControl();
            this.TabFirma = new DevExpress.XtraTab.XtraTabPage();
            this.UyelikKategorisi = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl51 = new DevExpress.XtraEditors.LabelControl();
            this.Yapisi = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl50 = new DevExpress.XtraEditors.LabelControl();
            this.Olcek = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl49 = new DevExpress.XtraEditors.LabelControl();
            this.Sektoru = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl48 = new DevExpress.XtraEditors.LabelControl();
            this.tableLayoutPanel4 = new System.Windows.Forms.TableLayoutPanel();
            this.TreeSecimler = new DevExpress.XtraTreeList.TreeList();
            this.colSecimSektorveyaUrun = new DevExpress.XtraTreeList.Columns.TreeListColumn();
            this.CmdSecimKaldir = new DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit();
            this.CmdSektorSec = new DevExpress.XtraEditors.SimpleButton();
            this.CalistigiKurum = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl15 = new DevExpress.XtraEditors.LabelControl();
            this.TabNufusBilg = new DevExpress.XtraTab.XtraTabPage();
            this.BitYas = new DevExpress.XtraEditors.TextEdit();
            this.Yas = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl70 = new DevExpress.XtraEditors.LabelControl();
            this.Uyrugu = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl69 = new DevExpress.XtraEditors.LabelControl();
            this.Ehliyet = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl68 = new DevExpress.XtraEditors.LabelControl();
            this.NfSiraNo = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl67 = new DevExpress.XtraEditors.LabelControl();
            this.NfCuzdanNo = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl66 = new DevExpress.XtraEditors.LabelControl();
            this.NfCuzdanVerilisNedeni = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl65 = new DevExpress.XtraEditors.LabelControl();
            this.NfCuzdanVerildigiYer = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl64 = new DevExpress.XtraEditors.LabelControl();
            this.NfKayitliMahalleKoy = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl63 = new DevExpress.XtraEditors.LabelControl();
            this.NfKayitliIlce = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl62 = new DevExpress.XtraEditors.LabelControl();
            this.NfKayitliIl = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl61 = new DevExpress.XtraEditors.LabelControl();
            this.DogumYeri = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl60 = new DevExpress.XtraEditors.LabelControl();
            this.AnaAd = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl59 = new DevExpress.XtraEditors.LabelControl();
            this.BabaAd = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl58 = new DevExpress.XtraEditors.LabelControl();
            this.AskerlikDurum = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl57 = new DevExpress.XtraEditors.LabelControl();
            this.MedeniHali = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl56 = new DevExpress.XtraEditors.LabelControl();
            this.KanGrubu = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl55 = new DevExpress.XtraEditors.LabelControl();
            this.Cinsiyet = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl54 = new DevExpress.XtraEditors.LabelControl();
            this.OncekiSoyadi = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl53 = new DevExpress.XtraEditors.LabelControl();
            this.TcKimlikNo = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl52 = new DevExpress.XtraEditors.LabelControl();
            this.TabOzelAlanlar = new DevExpress.XtraTab.XtraTabPage();
            this.OzelAlan15 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl35 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan14 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl36 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan13 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl37 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan12 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl29 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan11 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl30 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan10 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl31 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan9 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl32 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan8 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl33 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan7 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl34 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan6 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl28 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan5 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl27 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan4 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl26 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan3 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl25 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan2 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl24 = new DevExpress.XtraEditors.LabelControl();
            this.OzelAlan1 = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl23 = new DevExpress.XtraEditors.LabelControl();
            this.TabEgitim = new DevExpress.XtraTab.XtraTabPage();
            this.BitEgtOkulNo = new DevExpress.XtraEditors.TextEdit();
            this.EgtOkulNo = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl43 = new DevExpress.XtraEditors.LabelControl();
            this.EgtKurumID = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl42 = new DevExpress.XtraEditors.LabelControl();
            this.EgtBolumAd = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl41 = new DevExpress.XtraEditors.LabelControl();
            this.EgtFakulteAd = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl40 = new DevExpress.XtraEditors.LabelControl();
            this.BitMezuniyetYil = new DevExpress.XtraEditors.TextEdit();
            this.EgtBitYil = new DevExpress.XtraEditors.ButtonEdit();
            this.labelControl39 = new DevExpress.XtraEditors.LabelControl();
            this.labelControl38 = new DevExpress.XtraEditors.LabelControl();
            this.EgtDurumId = new DevExpress.XtraEditors.CheckedComboBoxEdit();
            this.TabKategoriler = new DevExpress.XtraTab.XtraTabPage();
            this.tableLayoutPanel5 = new System.Windows.Forms.TableLayoutPanel();
            this.listBoxGrupSecim = new DevExpress.XtraEditors.ImageListBoxControl();
            this.panel5 = new System.Windows.Forms.Panel();
            this.labelControl78 = new DevExpress.XtraEditors.LabelControl();
            this.KategoriKriterTip = new DevExpress.XtraEditors.RadioGroup();
            this.CmdKategoriSecim = new DevExpress.XtraEditors.SimpleButton();
            this.panel4 = new System.Windows.Forms.Panel();
            this.CmdGridFiltre = new DevExpress.XtraEditors.SimpleButton();
            this.Img16x16 = new DevExpress.Utils.ImageCollection(this.components);
            this.CmdAlanEkleCikar = new DevExpress.XtraEditors.SimpleButton();
            this.CmdTumunuSec = new DevExpress.XtraEditors.SimpleButton();
            this.CmdSecimleriKaldir = new DevExpress.XtraEditors.SimpleButton();
            this.panel2 = new System.Windows.Forms.Panel();
            this.tableLayoutPanel2 = new System.Windows.Forms.TableLayoutPanel();
            this.gridSecimler = new DevExpress.XtraGrid.GridControl();
            this.gridView2 = new DevExpress.XtraGrid.Views.Grid.GridView();
            this.gridColumn1 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumn3 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIsim = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridUyeListe = new DevExpress.XtraGrid.GridControl();
            this.gridView1 = new DevExpress.XtraGrid.Views.Grid.GridView();
            this.colUyeID = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeNo = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyelikTarih = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colSoyad = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOncekiSoyadi = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colTcKimlikNo = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colFirmaAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEvTelefon = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIsTelefon = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colCepTelefon = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEMailAdres = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colFaksTelefon = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colWebSayfa = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colBabaAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colAnaAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colCinsiyet = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colKanGrubu = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeDurumTarih = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIrtibatAdresi = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEvAdres = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEvAdresiIl = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEvAdresiIlce = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEvAdresiSemt = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEvPostaKod = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIsAdres = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIsAdresiIl = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIsAdresiIlce = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIsAdresiSemt = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colIsPostaKod = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colDogumYeri = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colDogumTarih = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colYas = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colMedeniHali = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colMeslek = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colAskerlikDurum = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEhliyet = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colAkademikKariyer = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colKararNo = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colKararSayfaNo = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeGorevAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeGrupAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeDurumAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colFirmaGorev = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUBorc = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUOdenen = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUBakiye = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan1 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan2 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan3 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan4 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan5 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan6 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan7 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan8 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan9 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan10 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colSubeAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colDernekAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colReferansUye = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colYerlesimYer = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyelikGunSayi = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colCalistigiKurum = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeDurumAyrilmaNedeni = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeDurumNedeni = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colSektoru = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colKararTarih = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colReferansUye2 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colReferansUye3 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colAdSoyad = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan11 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan12 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan13 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan14 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlan15 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlanTarih1 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlanTarih2 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colOzelAlanTarih3 = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEgitimDurum = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colEgtFakulteAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colMezunOlduguBolum = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colMezunOlduguOkul = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridMezuniyetYil = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colUyeDurumID = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colBirlesmisKategori = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colSecim = new DevExpress.XtraGrid.Columns.GridColumn();
            this.Isim = new DevExpress.XtraGrid.Columns.GridColumn();
            this.panel3 = new System.Windows.Forms.Panel();
            this.CmdIptal = new DevExpress.XtraEditors.SimpleButton();
            this.CmdTamam = new DevExpress.XtraEditors.SimpleButton();
            this.SagMenu = new DevExpress.XtraBars.PopupMenu(this.components);
            ((System.ComponentModel.ISupportInitialize)(this.ChSecim)).BeginInit();
            this.tableLayoutPanel1.SuspendLayout();
            this.panel1.SuspendLayout();
            this.tableLayoutPanel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.TabCtl)).BeginInit();
            this.TabCtl.SuspendLayout();
            this.TabUyelikBilg.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.DernekID.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Sube.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUBakiye.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BarMenu)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KrHizliArama)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Img24x24)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.repositoryItemMarqueeProgressBar1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUBakiye.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cbBorcDurumu.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KararSayfaNo.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.popupContainerFirmalar)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Firmalar.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KararNo.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Meslek.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.AkademikKariyer.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ReferansUye.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.YerlesimYer.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitKararTarih.Properties.CalendarTimeProperties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitKararTarih.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasKararTarih.Properties.CalendarTimeProperties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasKararTarih.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeDurumTarih.Properties.CalendarTimeProperties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeDurumTarih.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeDurumTarih.Properties.CalendarTimeProperties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeDurumTarih.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeTarih.Properties.CalendarTimeProperties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeTarih.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeTarih.Properties.CalendarTimeProperties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BasUyeTarih.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeGrupId.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeGorevId.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeDurumId.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Soyad.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Ad.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitUyeNo.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UyeNo.Properties)).BeginInit();
            this.TabIletisimBilg.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.EmailVarYok.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.CepTelVarYok.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChMektup.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChEmail.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChSms.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KatalogGozuksun.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdresiSemt.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdresiIlce.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdresiIl.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.IsAdres.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdresiSemt.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdresiIlce.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdresiIl.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EvAdres.Properties)).BeginInit();
            this.TabFirma.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.UyelikKategorisi.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Yapisi.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Olcek.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Sektoru.Properties)).BeginInit();
            this.tableLayoutPanel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.TreeSecimler)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.CmdSecimKaldir)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.CalistigiKurum.Properties)).BeginInit();
            this.TabNufusBilg.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.BitYas.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Yas.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Uyrugu.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Ehliyet.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfSiraNo.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfCuzdanNo.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfCuzdanVerilisNedeni.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfCuzdanVerildigiYer.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfKayitliMahalleKoy.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfKayitliIlce.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NfKayitliIl.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DogumYeri.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.AnaAd.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BabaAd.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.AskerlikDurum.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.MedeniHali.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KanGrubu.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Cinsiyet.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OncekiSoyadi.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.TcKimlikNo.Properties)).BeginInit();
            this.TabOzelAlanlar.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan15.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan14.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan13.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan12.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan11.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan10.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan9.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan8.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan7.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan6.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan5.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan4.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan3.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan2.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.OzelAlan1.Properties)).BeginInit();
            this.TabEgitim.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.BitEgtOkulNo.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtOkulNo.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtKurumID.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtBolumAd.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtFakulteAd.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BitMezuniyetYil.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtBitYil.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EgtDurumId.Properties)).BeginInit();
            this.TabKategoriler.SuspendLayout();
            this.tableLayoutPanel5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.listBoxGrupSecim)).BeginInit();
            this.panel5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.KategoriKriterTip.Properties)).BeginInit();
            this.panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.Img16x16)).BeginInit();
            this.panel2.SuspendLayout();
            this.tableLayoutPanel2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.gridSecimler)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridUyeListe)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).BeginInit();
            this.panel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.SagMenu)).BeginInit();
            this.SuspendLayout();
            // 
            // ChSecim
            // 
            this.ChSecim.AutoHeight = false;
            this.ChSecim.Name = "ChSecim";
            this.ChSecim.ValueChecked = 1;
            this.ChSecim.ValueUnchecked = 0;
            // 
            // tableLayoutPanel1
            // 
            this.tableLayoutPanel1.ColumnCount = 1;
            this.tableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel1.Controls.Add(this.panel1, 0, 0);
            this.tableLayoutPanel1.Controls.Add(this.panel2, 0, 1);
            this.tableLayoutPanel1.Controls.Add(this.panel3, 0, 2);
            this.tableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel1.Location = new System.Drawing.Point(0, 39);
            this.tableLayoutPanel1.Name = "tableLayoutPanel1";
            this.tableLayoutPanel1.RowCount = 3;
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 214F));
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46F));
            this.tableLayoutPanel1.Size = new System.Drawing.Size(1011, 712);
            this.tableLayoutPanel1.TabIndex = 1;
            // 
            // panel1
            // 
            this.panel1.Controls.Add(this.tableLayoutPanel3);
            this.panel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel1.Location = new System.Drawing.Point(3, 3);
            this.panel1.Name = "panel1";
            this.panel1.Size = new System.Drawing.Size(1005, 208);
            this.panel1.TabIndex = 1;
            // 
            // tableLayoutPanel3
            // 
            this.tableLayoutPanel3.ColumnCount = 1;
            this.tableLayoutPanel3.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel3.Controls.Add(this.TabCtl, 0, 0);
            this.tableLayoutPanel3.Controls.Add(this.panel4, 0, 1);
            this.tableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel3.Location = new System.Drawing.Point(0, 0);
            this.tableLayoutPanel3.Name = "tableLayoutPanel3";
            this.tableLayoutPanel3.RowCount = 2;
            this.tableLayoutPanel3.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel3.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.tableLayoutPanel3.Size = new System.Drawing.Size(1005, 208);
            this.tableLayoutPanel3.TabIndex = 121;
            // 
            // TabCtl
            // 
            this.TabCtl.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TabCtl.Location = new System.Drawing.Point(3, 3);
            this.TabCtl.Name = "TabCtl";
            this.TabCtl.SelectedTabPage = this.TabUyelikBilg;
            this.TabCtl.Size = new System.Drawing.Size(999, 172);
            this.TabCtl.TabIndex = 119;
            this.TabCtl.TabPages.AddRange(new DevExpress.XtraTab.XtraTabPage[] {
            this.TabUyelikBilg,
            this.TabKategoriler,
            this.TabIletisimBilg,
            this.TabFirma,
            this.TabNufusBilg,
            this.TabOzelAlanlar,
            this.TabEgitim});
            // 
            // TabUyelikBilg
            // 
            this.TabUyelikBilg.Controls.Add(this.DernekID);
            this.TabUyelikBilg.Controls.Add(this.labelControl77);
            this.TabUyelikBilg.Controls.Add(this.Sube);
            this.TabUyelikBilg.Controls.Add(this.BitUBakiye);
            this.TabUyelikBilg.Controls.Add(this.BasUBakiye);
            this.TabUyelikBilg.Controls.Add(this.labelControl45);
            this.TabUyelikBilg.Controls.Add(this.cbBorcDurumu);
            this.TabUyelikBilg.Controls.Add(this.KararSayfaNo);
            this.TabUyelikBilg.Controls.Add(this.popupContainerFirmalar);
            this.TabUyelikBilg.Controls.Add(this.Firmalar);
            this.TabUyelikBilg.Controls.Add(this.labelControl47);
            this.TabUyelikBilg.Controls.Add(this.KararNo);
            this.TabUyelikBilg.Controls.Add(this.labelControl46);
            this.TabUyelikBilg.Controls.Add(this.labelControl44);
            this.TabUyelikBilg.Controls.Add(this.Meslek);
            this.TabUyelikBilg.Controls.Add(this.labelControl22);
            this.TabUyelikBilg.Controls.Add(this.AkademikKariyer);
            this.TabUyelikBilg.Controls.Add(this.labelControl21);
            this.TabUyelikBilg.Controls.Add(this.ReferansUye);
            this.TabUyelikBilg.Controls.Add(this.labelControl20);
            this.TabUyelikBilg.Controls.Add(this.YerlesimYer);
            this.TabUyelikBilg.Controls.Add(this.labelControl19);
            this.TabUyelikBilg.Controls.Add(this.BitKararTarih);
            this.TabUyelikBilg.Controls.Add(this.labelControl18);
            this.TabUyelikBilg.Controls.Add(this.BasKararTarih);
            this.TabUyelikBilg.Controls.Add(this.BitUyeDurumTarih);
            this.TabUyelikBilg.Controls.Add(this.labelControl17);
            this.TabUyelikBilg.Controls.Add(this.BasUyeDurumTarih);
            this.TabUyelikBilg.Controls.Add(this.BitUyeTarih);
            this.TabUyelikBilg.Controls.Add(this.labelControl16);
            this.TabUyelikBilg.Controls.Add(this.BasUyeTarih);
            this.TabUyelikBilg.Controls.Add(this.labelControl6);
            this.TabUyelikBilg.Controls.Add(this.labelControl5);
            this.TabUyelikBilg.Controls.Add(this.UyeGrupId);
            this.TabUyelikBilg.Controls.Add(this.UyeGorevId);
            this.TabUyelikBilg.Controls.Add(this.labelControl4);
            this.TabUyelikBilg.Controls.Add(this.UyeDurumId);
            this.TabUyelikBilg.Controls.Add(this.Soyad);
            this.TabUyelikBilg.Controls.Add(this.labelControl3);
            this.TabUyelikBilg.Controls.Add(this.Ad);
            this.TabUyelikBilg.Controls.Add(this.labelControl2);
            this.TabUyelikBilg.Controls.Add(this.BitUyeNo);
            this.TabUyelikBilg.Controls.Add(this.UyeNo);
            this.TabUyelikBilg.Controls.Add(this.labelControl1);
            this.TabUyelikBilg.Name = "TabUyelikBilg";
            this.TabUyelikBilg.Size = new System.Drawing.Size(993, 144);
            this.TabUyelikBilg.Text = "ÜYELİK BİLGİLERİ";
            // 
            // DernekID
            // 
            this.DernekID.EditValue = "";
            this.DernekID.EnterMoveNextControl = true;
            this.DernekID.Location = new System.Drawing.Point(368, 118);
            this.DernekID.Name = "DernekID";
            this.DernekID.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.DernekID.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.DernekID.Properties.DisplayMember = "DernekAd";
            this.DernekID.Properties.DropDownRows = 15;
            this.DernekID.Properties.PopupFormSize = new System.Drawing.Size(300, 400);
            this.DernekID.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.DernekID.Properties.ValueMember = "DernekID";
            this.DernekID.Size = new System.Drawing.Size(206, 20);
            this.DernekID.TabIndex = 253;
            this.DernekID.Tag = "DernekID";
            this.DernekID.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information;
            this.DernekID.ToolTipTitle = "Sağ Tuşa Tıklayarak Aktif Değer Olarak Ayarlayabilirsiniz";
            // 
            // labelControl77
            // 
            this.labelControl77.Location = new System.Drawing.Point(318, 122);
            this.labelControl77.Name = "labelControl77";
            this.labelControl77.Size = new System.Drawing.Size(43, 13);
            this.labelControl77.TabIndex = 252;
            this.labelControl77.Text = "Şubeler :";
            // 
            // Sube
            // 
            this.Sube.EditValue = "";
            this.Sube.EnterMoveNextControl = true;
            this.Sube.Location = new System.Drawing.Point(368, 96);
            this.Sube.Name = "Sube";
            this.Sube.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.Sube.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric;
            this.Sube.Properties.DisplayMember = "SubeAd";
            this.Sube.Properties.DropDownRows = 15;
            this.Sube.Properties.PopupFormSize = new System.Drawing.Size(300, 400);
            this.Sube.Properties.SelectAllItemCaption = "(Tümünü Seç)";
            this.Sube.Properties.ValueMember = "UyeGrupID";
            this.Sube.Size = new System.Drawing.Size(206, 20);
            this.Sube.TabIndex = 251;
            this.Sube.Tag = "SubeID";
            this.Sube.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information;
            this.Sube.ToolTipTitle = "Sağ Tuşa Tıklayarak Aktif Değer Olarak Ayarlayabilirsiniz";
            // 
            // BitUBakiye
            // 
            this.BitUBakiye.EditValue = new decimal(new int[] {
            0,
            0,
            0,
            0});
            this.BitUBakiye.Location = new System.Drawing.Point(900, 114);
            this.BitUBakiye.MenuManager = this.BarMenu;
            this.BitUBakiye.Name = "BitUBakiye";
            this.BitUBakiye.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.BitUBakiye.Size = new System.Drawing.Size(84, 20);
            this.BitUBakiye.TabIndex = 250;
            // 
            // BarMenu
            // 
            this.BarMenu.Bars.AddRange(new DevExpress.XtraBars.Bar[] {
            this.bar1});
            this.BarMenu.DockControls.Add(this.barDockControl1);
            this.BarMenu.DockControls.Add(this.barDockControl2);
            this.BarMenu.DockControls.Add(this.barDockControl3);
            this.BarMenu.DockControls.Add(this.barDockControl4);
            this.BarMenu.Form = this;
            this.BarMenu.Images = this.Img24x24;
            this.BarMenu.Items.AddRange(new DevExpress.XtraBars.BarItem[] {
            this.CmdFiltrele,
            this.CmdTemizle,
            this.CmdYinele,
            this.HizliArama,
            this.MenuTumunuSec,
            this.MenuSecimleriKaldir});
            this.BarMenu.MaxItemId = 19;
            this.BarMenu.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {
            this.repositoryItemMarqueeProgressBar1,
            this.KrHizliArama});
            // 
            // bar1
            // 
            this.bar1.BarName = "Tools";
            this.bar1.DockCol = 0;
            this.bar1.DockRow = 0;
            this.bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top;
            this.bar1.LinksPersistInfo.AddRange(new DevExpress.XtraBars.LinkPersistInfo[] {
            new DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, this.CmdFiltrele, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph),
            new DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, this.CmdTemizle, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph),
            new DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, this.CmdYinele, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph),
            new DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle | DevExpress.XtraBars.BarLinkUserDefines.Width, this.HizliArama, "", true, true, true, 213, null, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)});
            this.bar1.OptionsBar.AllowQuickCustomization = false;
            this.bar1.OptionsBar.DrawDragBorder = false;
            this.bar1.OptionsBar.RotateWhenVertical = false;
            this.bar1.OptionsBar.UseWholeRow = true;
            this.bar1.Text = "Tools";
            // 
            // CmdFiltrele
            // 
            this.CmdFiltrele.Caption = "Arabul";
            this.CmdFiltrele.Id = 0;
            this.CmdFiltrele.ImageIndex = 0;
            this.CmdFiltrele.Name = "CmdFiltrele";
            this.CmdFiltrele.ItemClick += new DevExpress.XtraBars.ItemClickEventHandler(this.CmdFiltrele_ItemClick);
            // 
            // CmdTemizle
            // 
            this.CmdTemizle.Caption = "Temizle";
            this.CmdTemizle.Id = 1;
            this.CmdTemizle.ImageIndex = 1;
            this.CmdTemizle.Name = "CmdTemizle";
            this.CmdTemizle.ItemClick += new DevExpress.XtraBars.ItemClickEventHandler(this.CmdTemizle_ItemClick);
            // 
            // CmdYinele
            // 
            this.CmdYinele.Caption = "Yinele";
            this.CmdYinele.Id = 3;
            this.CmdYinele.ImageIndex = 2;
            this.CmdYinele.Name = "CmdYinele";
            this.CmdYinele.ItemClick += new DevExpress.XtraBars.ItemClickEventHandler(this.CmdYinele_ItemClick);
            // 
            // HizliArama
            // 
            this.HizliArama.Caption = "Hızlı arama :";
            this.HizliArama.Edit = this.KrHizliArama;
            this.HizliArama.Id = 11;
            this.HizliArama.Name = "HizliArama";
            this.HizliArama.Width = 179;
            // 
            // KrHizliArama
            // 
            this.KrHizliArama.AutoHeight = false;
            this.KrHizliArama.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinUp)});
            this.KrHizliArama.Name = "KrHizliArama";
            // 
            // barDockControl1
            // 
            this.barDockControl1.CausesValidation = false;
            this.barDockControl1.Dock = System.Windows.Forms.DockStyle.Top;
            this.barDockControl1.Location = new System.Drawing.Point(0, 0);
            this.barDockControl1.Size = new System.Drawing.Size(1011, 39);
            // 
            // barDockControl2
            // 
            this.barDockControl2.CausesValidation = false;
            this.barDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.barDockControl2.Location = new System.Drawing.Point(0, 751);
            this.barDockControl2.Size = new System.Drawing.Size(1011, 0);
            // 
            // barDockControl3
            // 
            this.barDockControl3.CausesValidation = false;
            this.barDockControl3.Dock = System.Windows.Forms.DockStyle.Left;
            this.barDockControl3.Location = new System.Drawing.Point(0, 39);
            this.barDockControl3.Size = new System.Drawing.Size(0, 712);
            // 
            // barDockControl4
            // 
            this.barDockControl4.CausesValidation = false;
            this.barDockControl4.Dock = System.Windows.Forms.DockStyle.Right;
            this.barDockControl4.Location = new System.Drawing.Point(1011, 39);
            this.barDockControl4.Size = new System.Drawing.Size(0, 712);
            // 
            // Img24x24
            // 
            this.Img24x24.ImageSize = new System.Drawing.Size(24, 24);
            this.Img24x24.ImageStream = ((DevExpress.Utils.ImageCollectionStreamer)(resources.GetObject("Img24x24.ImageStream")));
            this.Img24x24.Images.SetKeyName(0, "folder_find.png");
            this.Img24x24.Images.SetKeyName(1, "file_cancel.png");
            this.Img24x24.Images.SetKeyName(2, "refresh.png");
            this.Img24x24.Images.SetKeyName(3, "file_apply.png");
            this.Img24x24.Images.SetKeyName(4, "ball_red.png");
            // 
            // MenuTumunuSec
            // 
            this.MenuTumunuSec.Caption = "Tümünü Seç";
            this.MenuTumunuSec.Id = 17;
            this.MenuTumunuSec.Name = "MenuTumunuSec";
            this.MenuTumunuSec.ItemClick += new DevExpress.XtraBars.ItemClickEventHandler(this.MenuTumunuSec_ItemClick);
            // 
            // MenuSecimleriKaldir
            // 
            this.MenuSecimleriKaldir.Caption = "Seçimleri Kaldır";
            this.MenuSecimleriKaldir.Id = 18;
            this.MenuSecimleriKaldir.Name = "MenuSecimleriKaldir";
            this.MenuSecimleriKaldir.ItemClick += new DevExpress.XtraBars.ItemClickEventHandler(this.MenuSecimleriKaldir_ItemClick);
            // 
            // repositoryItemMarqueeProgressBar1
            // 
            this.repositoryItemMarqueeProgressBar1.Name = "repositoryItemMarqueeProgressBar1";
            this.repositoryItemMarqueeProgressBar1.NullText = "Yükleniyor...";
            this.repositoryItemMarqueeProgressBar1.ShowTitle = true;
            this.repositoryItemMarqueeProgressBar1.Stopped = true;
            // 
            // BasUBakiye
            // 
            this.BasUBakiye.EditValue = new decimal(new int[] {
            0,
            0,
            0,
            0});
            this.BasUBakiye.Location = new System.Drawing.Point(817, 114);
            this.BasUBakiye.MenuManager = this.BarMenu;
            this.BasUBakiye.Name = "BasUBakiye";
            this.BasUBakiye.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.BasUBakiye.Size = new System.Drawing.Size(79, 20);
            this.BasUBakiye.TabIndex = 249;
            // 
            // labelControl45
            // 
            this.labelControl45.Location = new System.Drawing.Point(647, 117);
            this.labelControl45.Name = "labelControl45";
            this.labelControl45.Size = new System.Drawing.Size(67, 13);
            this.labelControl45.TabIndex = 248;
            this.labelControl45.Text = "Borç durumu :";
            // 
            // cbBorcDurumu
            // 
            this.cbBorcDurumu.Location = new System.Drawing.Point(725, 114);
            this.cbBorcDurumu.MenuManager = this.BarMenu;
            this.cbBorcDurumu.Name = "cbBorcDurumu";
            this.cbBorcDurumu.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.cbBorcDurumu.Properties.DropDownRows = 20;
            this.cbBorcDurumu.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.ImageComboBoxItem[] {
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "Yok", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Borcu Olanlar", "BorcuOlan", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Borcu olmayanlar", "BorcuOlmayan", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Alacaklı olanlar", "AlacakliOlanlar", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Eşittir", "Esittir", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Büyük eşit", "BuyukEsit", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Küçük eşit", "KucukEsit", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Büyüktür", "Buyuktur", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Küçüktür", "Kucuktur", -1),
            new DevExpress.XtraEditors.Controls.ImageComboBoxItem("Arasında", "Arasinda", -1)});
            this.cbBorcDurumu.Size = new System.Drawing.Size(90, 20);
            this.cbBorcDurumu.TabIndex = 247;
            this.cbBorcDurumu.SelectedValueChanged += new System.EventHandler(this.cbBorcDurumu_SelectedValueChanged);
            // 
            // KararSayfaNo
            // 
            this.KararSayfaNo.Location = new System.Drawing.Point(474, 52);
            this.KararSayfaNo.MenuManager = this.BarMenu;
            this.KararSayfaNo.Name = "KararSayfaNo";
            this.KararSayfaNo.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.KararSayfaNo.Size = new System.Drawing.Size(100, 20);
            this.KararSayfaNo.TabIndex = 246;
            this.KararSayfaNo.Tag = "KararSayfaNo";
            // 
            // popupContainerFirmalar
            // 
            this.popupContainerFirmalar.Location = new System.Drawing.Point(990, 4);
            this.popupContainerFirmalar.Name = "popupContainerFirmalar";
            this.popupContainerFirmalar.Size = new System.Drawing.Size(22, 18);
            this.popupContainerFirmalar.TabIndex = 245;
            // 
            // Firmalar
            // 
            this.Firmalar.EditValue = "";
            this.Firmalar.Location = new System.Drawing.Point(725, 3);
            this.Firmalar.Name = "Firmalar";
            this.InitializeUyelikIletisimFirmaTabs();
            this.InitializeNufusOzelAlanlarTabs();
            this.InitializeEgitimKategorilerTabsAndGrids();
            this.InitializeGridColumnsAndEndLayout();
        }

        #endregion

        private DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit ChSecim;
        private System.Windows.Forms.Panel panel1;
        private System.Windows.Forms.Panel panel2;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel1;
        private DevExpress.XtraEditors.CheckedComboBoxEdit UyeDurumId;
        private DevExpress.XtraEditors.ButtonEdit Ad;
        private DevExpress.XtraEditors.LabelControl labelControl2;
        private DevExpress.XtraEditors.TextEdit BitUyeNo;
        private DevExpress.XtraEditors.ButtonEdit UyeNo;
        private DevExpress.XtraEditors.LabelControl labelControl1;
        private DevExpress.XtraEditors.ButtonEdit Soyad;
        private DevExpress.XtraEditors.LabelControl labelControl3;
        private DevExpress.XtraEditors.CheckedComboBoxEdit UyeGorevId;
        private DevExpress.XtraEditors.LabelControl labelControl4;
        private DevExpress.XtraEditors.CheckedComboBoxEdit UyeGrupId;
        private DevExpress.XtraEditors.LabelControl labelControl5;
        private DevExpress.XtraEditors.LabelControl labelControl6;
        private DevExpress.XtraEditors.DateEdit BasUyeTarih;
        private DevExpress.XtraEditors.LabelControl labelControl17;
        private DevExpress.XtraEditors.DateEdit BasUyeDurumTarih;
        private DevExpress.XtraEditors.DateEdit BitUyeTarih;
        private DevExpress.XtraEditors.LabelControl labelControl16;
        private DevExpress.XtraEditors.LabelControl labelControl19;
        private DevExpress.XtraEditors.DateEdit BitKararTarih;
        private DevExpress.XtraEditors.LabelControl labelControl18;
        private DevExpress.XtraEditors.DateEdit BasKararTarih;
        private DevExpress.XtraEditors.DateEdit BitUyeDurumTarih;
        private DevExpress.XtraEditors.ButtonEdit ReferansUye;
        private DevExpress.XtraEditors.LabelControl labelControl20;
        private DevExpress.XtraEditors.ButtonEdit YerlesimYer;
        private DevExpress.XtraEditors.ButtonEdit KararNo;
        private DevExpress.XtraEditors.LabelControl labelControl46;
        private DevExpress.XtraEditors.LabelControl labelControl44;
        private DevExpress.XtraEditors.ButtonEdit Meslek;
        private DevExpress.XtraEditors.LabelControl labelControl22;
        private DevExpress.XtraEditors.ButtonEdit AkademikKariyer;
        private DevExpress.XtraEditors.LabelControl labelControl21;
        private DevExpress.XtraEditors.PopupContainerControl popupContainerFirmalar;
        private DevExpress.XtraEditors.PopupContainerEdit Firmalar;
        private DevExpress.XtraEditors.LabelControl labelControl47;
        private DevExpress.XtraEditors.ButtonEdit KararSayfaNo;
        private DevExpress.XtraEditors.LabelControl labelControl45;
        private DevExpress.XtraEditors.ImageComboBoxEdit cbBorcDurumu;
        private DevExpress.XtraEditors.SpinEdit BasUBakiye;
        private DevExpress.XtraEditors.SpinEdit BitUBakiye;
        private DevExpress.Utils.ImageCollection Img24x24;
        private DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar repositoryItemMarqueeProgressBar1;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel3;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel5;
        private System.Windows.Forms.Panel panel5;
        private DevExpress.XtraEditors.LabelControl labelControl78;
        private DevExpress.XtraEditors.RadioGroup KategoriKriterTip;
        private DevExpress.XtraEditors.LabelControl labelControl77;
        private DevExpress.XtraEditors.CheckedComboBoxEdit Sube;
        private DevExpress.XtraEditors.ImageListBoxControl listBoxGrupSecim;
        private DevExpress.XtraEditors.ButtonEdit IsAdresiSemt;
        private DevExpress.XtraEditors.LabelControl labelControl11;
        private DevExpress.XtraEditors.ButtonEdit IsAdresiIlce;
        private DevExpress.XtraEditors.LabelControl labelControl12;
        private DevExpress.XtraEditors.ButtonEdit IsAdresiIl;
        private DevExpress.XtraEditors.LabelControl labelControl13;
        private DevExpress.XtraEditors.ButtonEdit IsAdres;
        private DevExpress.XtraEditors.LabelControl labelControl14;
        private DevExpress.XtraEditors.ButtonEdit EvAdresiSemt;
        private DevExpress.XtraEditors.LabelControl labelControl10;
        private DevExpress.XtraEditors.ButtonEdit EvAdresiIlce;
        private DevExpress.XtraEditors.LabelControl labelControl9;
        private DevExpress.XtraEditors.ButtonEdit EvAdresiIl;
        private DevExpress.XtraEditors.LabelControl labelControl8;
        private DevExpress.XtraEditors.ButtonEdit EvAdres;
        private DevExpress.XtraEditors.LabelControl labelControl7;
        private DevExpress.XtraEditors.ImageComboBoxEdit EmailVarYok;
        private DevExpress.XtraEditors.LabelControl labelControl76;
        private DevExpress.XtraEditors.ImageComboBoxEdit CepTelVarYok;
        private DevExpress.XtraEditors.LabelControl labelControl75;
        private DevExpress.XtraEditors.ImageComboBoxEdit ChMektup;
        private DevExpress.XtraEditors.LabelControl labelControl74;
        private DevExpress.XtraEditors.ImageComboBoxEdit ChEmail;
        private DevExpress.XtraEditors.LabelControl labelControl73;
        private DevExpress.XtraEditors.ImageComboBoxEdit ChSms;
        private DevExpress.XtraEditors.LabelControl labelControl72;
        private DevExpress.XtraEditors.LabelControl labelControl71;
        private DevExpress.XtraEditors.ImageComboBoxEdit KatalogGozuksun;
        private DevExpress.XtraEditors.CheckedComboBoxEdit DernekID;
        private DevExpress.Utils.ImageCollection Img16x16;
        private DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit CmdSecimKaldir;
        private DevExpress.XtraEditors.TextEdit BitYas;
        private DevExpress.XtraEditors.ButtonEdit Yas;
        private DevExpress.XtraEditors.LabelControl labelControl70;
        private DevExpress.XtraEditors.ButtonEdit Uyrugu;
        private DevExpress.XtraEditors.LabelControl labelControl69;
        private DevExpress.XtraEditors.ButtonEdit Ehliyet;
        private DevExpress.XtraEditors.LabelControl labelControl68;
        private DevExpress.XtraEditors.ButtonEdit NfSiraNo;
        private DevExpress.XtraEditors.LabelControl labelControl67;
        private DevExpress.XtraEditors.ButtonEdit NfCuzdanNo;
        private DevExpress.XtraEditors.LabelControl labelControl66;
        private DevExpress.XtraEditors.ButtonEdit NfCuzdanVerilisNedeni;
        private DevExpress.XtraEditors.LabelControl labelControl65;
        private DevExpress.XtraEditors.ButtonEdit NfCuzdanVerildigiYer;
        private DevExpress.XtraEditors.LabelControl labelControl64;
        private DevExpress.XtraEditors.ButtonEdit NfKayitliMahalleKoy;
        private DevExpress.XtraEditors.LabelControl labelControl63;
        private DevExpress.XtraEditors.ButtonEdit NfKayitliIlce;
        private DevExpress.XtraEditors.LabelControl labelControl62;
        private DevExpress.XtraEditors.ButtonEdit NfKayitliIl;
        private DevExpress.XtraEditors.LabelControl labelControl61;
        private DevExpress.XtraEditors.ButtonEdit DogumYeri;
        private DevExpress.XtraEditors.LabelControl labelControl60;
        private DevExpress.XtraEditors.ButtonEdit AnaAd;
        private DevExpress.XtraEditors.LabelControl labelControl59;
        private DevExpress.XtraEditors.ButtonEdit BabaAd;
        private DevExpress.XtraEditors.LabelControl labelControl58;
        private DevExpress.XtraEditors.ButtonEdit AskerlikDurum;
        private DevExpress.XtraEditors.LabelControl labelControl57;
        private DevExpress.XtraEditors.ButtonEdit MedeniHali;
        private DevExpress.XtraEditors.LabelControl labelControl56;
        private DevExpress.XtraEditors.ButtonEdit KanGrubu;
        private DevExpress.XtraEditors.LabelControl labelControl55;
        private DevExpress.XtraEditors.ButtonEdit Cinsiyet;
        private DevExpress.XtraEditors.LabelControl labelControl54;
        private DevExpress.XtraEditors.ButtonEdit OncekiSoyadi;
        private DevExpress.XtraEditors.LabelControl labelControl53;
        private DevExpress.XtraEditors.ButtonEdit TcKimlikNo;
        private DevExpress.XtraEditors.LabelControl labelControl52;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan15;
        private DevExpress.XtraEditors.LabelControl labelControl35;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan14;
        private DevExpress.XtraEditors.LabelControl labelControl36;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan13;
        private DevExpress.XtraEditors.LabelControl labelControl37;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan12;
        private DevExpress.XtraEditors.LabelControl labelControl29;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan11;
        private DevExpress.XtraEditors.LabelControl labelControl30;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan10;
        private DevExpress.XtraEditors.LabelControl labelControl31;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan9;
        private DevExpress.XtraEditors.LabelControl labelControl32;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan8;
        private DevExpress.XtraEditors.LabelControl labelControl33;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan7;
        private DevExpress.XtraEditors.LabelControl labelControl34;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan6;
        private DevExpress.XtraEditors.LabelControl labelControl28;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan5;
        private DevExpress.XtraEditors.LabelControl labelControl27;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan4;
        private DevExpress.XtraEditors.LabelControl labelControl26;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan3;
        private DevExpress.XtraEditors.LabelControl labelControl25;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan2;
        private DevExpress.XtraEditors.LabelControl labelControl24;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan1;
        private DevExpress.XtraEditors.LabelControl labelControl23;
        private DevExpress.XtraEditors.TextEdit BitEgtOkulNo;
        private DevExpress.XtraEditors.ButtonEdit EgtOkulNo;
        private DevExpress.XtraEditors.LabelControl labelControl43;
        private DevExpress.XtraEditors.ButtonEdit EgtKurumID;
        private DevExpress.XtraEditors.LabelControl labelControl42;
        private DevExpress.XtraEditors.ButtonEdit EgtBolumAd;
        private DevExpress.XtraEditors.LabelControl labelControl41;
        private DevExpress.XtraEditors.ButtonEdit EgtFakulteAd;
        private DevExpress.XtraEditors.LabelControl labelControl40;
        private DevExpress.XtraEditors.TextEdit BitMezuniyetYil;
        private DevExpress.XtraEditors.ButtonEdit EgtBitYil;
        private DevExpress.XtraEditors.LabelControl labelControl39;
        private DevExpress.XtraEditors.LabelControl labelControl38;
        private DevExpress.XtraEditors.CheckedComboBoxEdit EgtDurumId;
        private DevExpress.XtraEditors.ButtonEdit Yapisi;
        private DevExpress.XtraEditors.LabelControl labelControl50;
        private DevExpress.XtraEditors.ButtonEdit Olcek;
        private DevExpress.XtraEditors.LabelControl labelControl49;
        private DevExpress.XtraEditors.ButtonEdit Sektoru;
        private DevExpress.XtraEditors.LabelControl labelControl48;
        private DevExpress.XtraEditors.ButtonEdit UyelikKategorisi;
        private DevExpress.XtraEditors.LabelControl labelControl51;
        private DevExpress.XtraTab.XtraTabPage TabUyelikBilg;
        private DevExpress.XtraTab.XtraTabPage TabIletisimBilg;
        private DevExpress.XtraTab.XtraTabPage TabFirma;
        private DevExpress.XtraTab.XtraTabPage TabNufusBilg;
        private DevExpress.XtraTab.XtraTabPage TabOzelAlanlar;
        private DevExpress.XtraTab.XtraTabPage TabKategoriler;
        private DevExpress.XtraTab.XtraTabPage TabEgitim;
        private DevExpress.XtraTab.XtraTabControl TabCtl;
        private DevExpress.XtraEditors.ButtonEdit CalistigiKurum;
        private DevExpress.XtraEditors.LabelControl labelControl15;
        private DevExpress.XtraEditors.SimpleButton CmdKategoriSecim;
        private System.Windows.Forms.Panel panel3;
        private DevExpress.XtraEditors.SimpleButton CmdIptal;
        private DevExpress.XtraEditors.SimpleButton CmdTamam;
        private DevExpress.XtraBars.BarEditItem HizliArama;
        private DevExpress.XtraBars.BarButtonItem CmdFiltrele;
        private DevExpress.XtraBars.BarButtonItem CmdTemizle;
        private DevExpress.XtraBars.BarButtonItem CmdYinele;
        private DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit KrHizliArama;
        private DevExpress.XtraBars.BarManager BarMenu;
        private DevExpress.XtraBars.Bar bar1;
        private DevExpress.XtraBars.BarDockControl barDockControl1;
        private DevExpress.XtraBars.BarDockControl barDockControl2;
        private DevExpress.XtraBars.BarDockControl barDockControl3;
        private DevExpress.XtraBars.BarDockControl barDockControl4;
        private System.Windows.Forms.Panel panel4;
        private DevExpress.XtraEditors.SimpleButton CmdGridFiltre;
        private DevExpress.XtraGrid.GridControl gridSecimler;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel2;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel4;
        private DevExpress.XtraTreeList.TreeList TreeSecimler;
        private DevExpress.XtraEditors.SimpleButton CmdSektorSec;
        private DevExpress.XtraEditors.SimpleButton CmdAlanEkleCikar;
        private DevExpress.XtraEditors.SimpleButton CmdTumunuSec;
        private DevExpress.XtraEditors.SimpleButton CmdSecimleriKaldir;
        private DevExpress.XtraGrid.GridControl gridUyeListe;
        private DevExpress.XtraGrid.Views.Grid.GridView gridView1;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeID;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeNo;
        private DevExpress.XtraGrid.Columns.GridColumn colUyelikTarih;
        private DevExpress.XtraGrid.Columns.GridColumn colAd;
        private DevExpress.XtraGrid.Columns.GridColumn colSoyad;
        private DevExpress.XtraGrid.Columns.GridColumn colOncekiSoyadi;
        private DevExpress.XtraGrid.Columns.GridColumn colTcKimlikNo;
        private DevExpress.XtraGrid.Columns.GridColumn colFirmaAd;
        private DevExpress.XtraGrid.Columns.GridColumn colEvTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colIsTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colCepTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colEMailAdres;
        private DevExpress.XtraGrid.Columns.GridColumn colFaksTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colWebSayfa;
        private DevExpress.XtraGrid.Columns.GridColumn colBabaAd;
        private DevExpress.XtraGrid.Columns.GridColumn colAnaAd;
        private DevExpress.XtraGrid.Columns.GridColumn colCinsiyet;
        private DevExpress.XtraGrid.Columns.GridColumn colKanGrubu;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumTarih;
        private DevExpress.XtraGrid.Columns.GridColumn colIrtibatAdresi;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdres;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdresiIl;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdresiIlce;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdresiSemt;
        private DevExpress.XtraGrid.Columns.GridColumn colEvPostaKod;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdres;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdresiIl;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdresiIlce;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdresiSemt;
        private DevExpress.XtraGrid.Columns.GridColumn colIsPostaKod;
        private DevExpress.XtraGrid.Columns.GridColumn colDogumYeri;
        private DevExpress.XtraGrid.Columns.GridColumn colDogumTarih;
        private DevExpress.XtraGrid.Columns.GridColumn colYas;
        private DevExpress.XtraGrid.Columns.GridColumn colMedeniHali;
        private DevExpress.XtraGrid.Columns.GridColumn colMeslek;
        private DevExpress.XtraGrid.Columns.GridColumn colAskerlikDurum;
        private DevExpress.XtraGrid.Columns.GridColumn colEhliyet;
        private DevExpress.XtraGrid.Columns.GridColumn colAkademikKariyer;
        private DevExpress.XtraGrid.Columns.GridColumn colKararNo;
        private DevExpress.XtraGrid.Columns.GridColumn colKararSayfaNo;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeGorevAd;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeGrupAd;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumAd;
        private DevExpress.XtraGrid.Columns.GridColumn colFirmaGorev;
        private DevExpress.XtraGrid.Columns.GridColumn colUBorc;
        private DevExpress.XtraGrid.Columns.GridColumn colUOdenen;
        private DevExpress.XtraGrid.Columns.GridColumn colUBakiye;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan1;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan2;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan3;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan4;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan5;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan6;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan7;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan8;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan9;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan10;
        private DevExpress.XtraGrid.Columns.GridColumn colSubeAd;
        private DevExpress.XtraGrid.Columns.GridColumn colDernekAd;
        private DevExpress.XtraGrid.Columns.GridColumn colReferansUye;
        private DevExpress.XtraGrid.Columns.GridColumn colYerlesimYer;
        private DevExpress.XtraGrid.Columns.GridColumn colUyelikGunSayi;
        private DevExpress.XtraGrid.Columns.GridColumn colCalistigiKurum;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumAyrilmaNedeni;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumNedeni;
        private DevExpress.XtraGrid.Columns.GridColumn colSektoru;
        private DevExpress.XtraGrid.Columns.GridColumn colKararTarih;
        private DevExpress.XtraGrid.Columns.GridColumn colReferansUye2;
        private DevExpress.XtraGrid.Columns.GridColumn colReferansUye3;
        private DevExpress.XtraGrid.Columns.GridColumn colAdSoyad;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan11;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan12;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan13;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan14;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan15;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlanTarih1;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlanTarih2;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlanTarih3;
        private DevExpress.XtraGrid.Columns.GridColumn colEgitimDurum;
        private DevExpress.XtraGrid.Columns.GridColumn colEgtFakulteAd;
        private DevExpress.XtraGrid.Columns.GridColumn colMezunOlduguBolum;
        private DevExpress.XtraGrid.Columns.GridColumn colMezunOlduguOkul;
        private DevExpress.XtraGrid.Columns.GridColumn gridMezuniyetYil;

        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumID;
        private DevExpress.XtraGrid.Columns.GridColumn colBirlesmisKategori;
        private DevExpress.XtraGrid.Columns.GridColumn colSecim;
        private DevExpress.XtraGrid.Columns.GridColumn Isim;
        private DevExpress.XtraGrid.Views.Grid.GridView gridView2;
        private DevExpress.XtraGrid.Columns.GridColumn gridColumn1;
        private DevExpress.XtraGrid.Columns.GridColumn gridColumn3;
        private DevExpress.XtraGrid.Columns.GridColumn colIsim;
        private DevExpress.XtraTreeList.Columns.TreeListColumn colSecimSektorveyaUrun;
        private DevExpress.XtraBars.BarButtonItem MenuTumunuSec;
        private DevExpress.XtraBars.BarButtonItem MenuSecimleriKaldir;
        private DevExpress.XtraBars.PopupMenu SagMenu;
    }
}
