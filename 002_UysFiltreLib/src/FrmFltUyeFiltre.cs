using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.Xpo;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraEditors.Repository;
using UysFiltreLib.Forms;

namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre : System.Windows.Forms.Form
    {
        private int curX;
        private int curY;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel1;
        private DevExpress.XtraBars.BarManager BarMenu;
        private DevExpress.XtraBars.Bar bar1;
        private DevExpress.XtraBars.BarButtonItem CmdFiltrele;
        private DevExpress.XtraBars.BarButtonItem CmdTemizle;
        private DevExpress.XtraBars.BarButtonItem CmdYinele;
        private DevExpress.XtraBars.BarEditItem HizliArama;
        private DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit KrHizliArama;
        private DevExpress.XtraBars.BarDockControl barDockControl1;
        private DevExpress.XtraBars.BarDockControl barDockControl2;
        private DevExpress.XtraBars.BarDockControl barDockControl3;
        private DevExpress.XtraBars.BarDockControl barDockControl4;
        private DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar repositoryItemMarqueeProgressBar1;
        private System.Windows.Forms.Panel panel1;
        private System.Windows.Forms.Panel panel2;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel2;
        private DevExpress.XtraGrid.GridControl gridSecimler;
        private DevExpress.XtraGrid.Views.Grid.GridView gridView2;
        private DevExpress.XtraGrid.Columns.GridColumn gridColumn1;
        private DevExpress.XtraGrid.Columns.GridColumn gridColumn3;
        private DevExpress.XtraGrid.Columns.GridColumn colIsim;
        private DevExpress.XtraGrid.GridControl gridUyeListe;
        private DevExpress.XtraGrid.Views.Grid.GridView gridView1;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeID;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeNo;
        private DevExpress.XtraGrid.Columns.GridColumn colUyelikTarih;
        private DevExpress.XtraGrid.Columns.GridColumn colAd;
        private DevExpress.XtraGrid.Columns.GridColumn colSoyad;
        private DevExpress.XtraGrid.Columns.GridColumn colBabaAd;
        private DevExpress.XtraGrid.Columns.GridColumn colAnaAd;
        private DevExpress.XtraGrid.Columns.GridColumn colTcKimlikNo;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumTarih;
        private DevExpress.XtraGrid.Columns.GridColumn colCinsiyet;
        private DevExpress.XtraGrid.Columns.GridColumn colDogumYeri;
        private DevExpress.XtraGrid.Columns.GridColumn colDogumTarih;
        private DevExpress.XtraGrid.Columns.GridColumn colMedeniHali;
        private DevExpress.XtraGrid.Columns.GridColumn colKanGrubu;
        private DevExpress.XtraGrid.Columns.GridColumn colOncekiSoyadi;
        private DevExpress.XtraGrid.Columns.GridColumn colIrtibatAdresi;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdres;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdresiIl;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdresiIlce;
        private DevExpress.XtraGrid.Columns.GridColumn colEvPostaKod;
        private DevExpress.XtraGrid.Columns.GridColumn colEvTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdres;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdresiIl;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdresiIlce;
        private DevExpress.XtraGrid.Columns.GridColumn colIsPostaKod;
        private DevExpress.XtraGrid.Columns.GridColumn colIsTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colCepTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colEMailAdres;
        private DevExpress.XtraGrid.Columns.GridColumn colFaksTelefon;
        private DevExpress.XtraGrid.Columns.GridColumn colWebSayfa;
        private DevExpress.XtraGrid.Columns.GridColumn colMeslek;
        private DevExpress.XtraGrid.Columns.GridColumn colEgitimDurum;
        private DevExpress.XtraGrid.Columns.GridColumn colAskerlikDurum;
        private DevExpress.XtraGrid.Columns.GridColumn colEhliyet;
        private DevExpress.XtraGrid.Columns.GridColumn colMezunOlduguOkul;
        private DevExpress.XtraGrid.Columns.GridColumn colMezunOlduguBolum;
        private DevExpress.XtraGrid.Columns.GridColumn colAkademikKariyer;
        private DevExpress.XtraGrid.Columns.GridColumn colKararNo;
        private DevExpress.XtraGrid.Columns.GridColumn colKararSayfaNo;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeGorevAd;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeGrupAd;
        private DevExpress.XtraGrid.Columns.GridColumn colFirmaAd;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumAd;
        private DevExpress.XtraGrid.Columns.GridColumn colYas;
        private DevExpress.XtraGrid.Columns.GridColumn gridMezuniyetYil;
        private DevExpress.XtraGrid.Columns.GridColumn colKararTarih;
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
        private DevExpress.XtraGrid.Columns.GridColumn colEgtFakulteAd;
        private DevExpress.XtraGrid.Columns.GridColumn colSektoru;
        private DevExpress.XtraGrid.Columns.GridColumn colDernekAd;
        private DevExpress.XtraGrid.Columns.GridColumn colBirlesmisKategori;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumAyrilmaNedeni;
        private DevExpress.XtraGrid.Columns.GridColumn colReferansUye2;
        private DevExpress.XtraGrid.Columns.GridColumn colReferansUye3;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumNedeni;
        private DevExpress.XtraGrid.Columns.GridColumn colYerlesimYer;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan11;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan12;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan13;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan14;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlan15;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlanTarih1;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlanTarih2;
        private DevExpress.XtraGrid.Columns.GridColumn colOzelAlanTarih3;
        private DevExpress.XtraGrid.Columns.GridColumn colAdSoyad;
        private DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit ChSecim;
        private DevExpress.XtraEditors.SimpleButton CmdTumunuSec;
        private System.Windows.Forms.Panel panel3;
        private DevExpress.XtraEditors.SimpleButton CmdIptal;
        private DevExpress.XtraEditors.SimpleButton CmdTamam;
        private DevExpress.XtraEditors.ButtonEdit UyeNo;
        private DevExpress.XtraEditors.LabelControl labelControl1;
        private DevExpress.XtraTab.XtraTabControl TabCtl;
        private DevExpress.XtraTab.XtraTabPage TabUyelikBilg;
        private DevExpress.XtraTab.XtraTabPage TabIletisimBilg;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel3;
        private System.Windows.Forms.Panel panel4;
        private DevExpress.XtraEditors.SimpleButton CmdSecimleriKaldir;
        private DevExpress.XtraEditors.TextEdit BitUyeNo;
        private DevExpress.XtraEditors.ButtonEdit Ad;
        private DevExpress.XtraEditors.LabelControl labelControl2;
        private DevExpress.XtraEditors.ButtonEdit Soyad;
        private DevExpress.XtraEditors.LabelControl labelControl3;
        private DevExpress.Utils.ImageCollection Img24x24;
        private DevExpress.Utils.ImageCollection Img16x16;
        public DevExpress.XtraEditors.CheckedComboBoxEdit UyeDurumId;
        private DevExpress.XtraEditors.LabelControl labelControl4;
        private DevExpress.XtraEditors.LabelControl labelControl6;
        private DevExpress.XtraEditors.LabelControl labelControl5;
        private DevExpress.XtraEditors.CheckedComboBoxEdit UyeGrupId;
        private DevExpress.XtraEditors.CheckedComboBoxEdit UyeGorevId;
        private DevExpress.XtraEditors.ButtonEdit EvAdres;
        private DevExpress.XtraEditors.LabelControl labelControl7;
        private DevExpress.XtraEditors.ButtonEdit EvAdresiSemt;
        private DevExpress.XtraEditors.LabelControl labelControl10;
        private DevExpress.XtraEditors.ButtonEdit EvAdresiIlce;
        private DevExpress.XtraEditors.LabelControl labelControl9;
        private DevExpress.XtraEditors.ButtonEdit EvAdresiIl;
        private DevExpress.XtraEditors.LabelControl labelControl8;
        private DevExpress.XtraEditors.ButtonEdit IsAdresiSemt;
        private DevExpress.XtraEditors.LabelControl labelControl11;
        private DevExpress.XtraEditors.ButtonEdit IsAdresiIlce;
        private DevExpress.XtraEditors.LabelControl labelControl12;
        private DevExpress.XtraEditors.ButtonEdit IsAdresiIl;
        private DevExpress.XtraEditors.LabelControl labelControl13;
        private DevExpress.XtraEditors.ButtonEdit IsAdres;
        private DevExpress.XtraEditors.LabelControl labelControl14;
        private DevExpress.XtraTab.XtraTabPage TabFirma;
        private DevExpress.XtraEditors.ButtonEdit CalistigiKurum;
        private DevExpress.XtraEditors.LabelControl labelControl15;
        private DevExpress.XtraEditors.DateEdit BitUyeTarih;
        private DevExpress.XtraEditors.LabelControl labelControl16;
        private DevExpress.XtraEditors.DateEdit BasUyeTarih;
        private DevExpress.XtraEditors.DateEdit BitUyeDurumTarih;
        private DevExpress.XtraEditors.LabelControl labelControl17;
        private DevExpress.XtraEditors.DateEdit BasUyeDurumTarih;
        private DevExpress.XtraEditors.DateEdit BitKararTarih;
        private DevExpress.XtraEditors.LabelControl labelControl18;
        private DevExpress.XtraEditors.DateEdit BasKararTarih;
        private DevExpress.XtraEditors.ButtonEdit YerlesimYer;
        private DevExpress.XtraEditors.LabelControl labelControl19;
        private DevExpress.XtraEditors.ButtonEdit ReferansUye;
        private DevExpress.XtraEditors.LabelControl labelControl20;
        private DevExpress.XtraEditors.ButtonEdit Meslek;
        private DevExpress.XtraEditors.LabelControl labelControl22;
        private DevExpress.XtraEditors.ButtonEdit AkademikKariyer;
        private DevExpress.XtraEditors.LabelControl labelControl21;
        private DevExpress.XtraEditors.SimpleButton CmdAlanEkleCikar;
        private DevExpress.XtraEditors.SimpleButton CmdGridFiltre;
        private DevExpress.XtraTab.XtraTabPage TabOzelAlanlar;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan1;
        private DevExpress.XtraEditors.LabelControl labelControl23;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan2;
        private DevExpress.XtraEditors.LabelControl labelControl24;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan4;
        private DevExpress.XtraEditors.LabelControl labelControl26;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan3;
        private DevExpress.XtraEditors.LabelControl labelControl25;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan6;
        private DevExpress.XtraEditors.LabelControl labelControl28;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan5;
        private DevExpress.XtraEditors.LabelControl labelControl27;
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
        private DevExpress.XtraEditors.ButtonEdit OzelAlan15;
        private DevExpress.XtraEditors.LabelControl labelControl35;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan14;
        private DevExpress.XtraEditors.LabelControl labelControl36;
        private DevExpress.XtraEditors.ButtonEdit OzelAlan13;
        private DevExpress.XtraEditors.LabelControl labelControl37;
        private DevExpress.XtraTab.XtraTabPage TabEgitim;
        private DevExpress.XtraEditors.LabelControl labelControl38;
        public DevExpress.XtraEditors.CheckedComboBoxEdit EgtDurumId;
        private DevExpress.XtraEditors.TextEdit BitMezuniyetYil;
        private DevExpress.XtraEditors.ButtonEdit EgtBitYil;
        private DevExpress.XtraEditors.LabelControl labelControl39;
        private DevExpress.XtraEditors.ButtonEdit EgtFakulteAd;
        private DevExpress.XtraEditors.LabelControl labelControl40;
        private DevExpress.XtraEditors.ButtonEdit EgtKurumID;
        private DevExpress.XtraEditors.LabelControl labelControl42;
        private DevExpress.XtraEditors.ButtonEdit EgtBolumAd;
        private DevExpress.XtraEditors.LabelControl labelControl41;
        private DevExpress.XtraEditors.TextEdit BitEgtOkulNo;
        private DevExpress.XtraEditors.ButtonEdit EgtOkulNo;
        private DevExpress.XtraEditors.LabelControl labelControl43;
        private DevExpress.XtraGrid.Columns.GridColumn colEvAdresiSemt;
        private DevExpress.XtraGrid.Columns.GridColumn colIsAdresiSemt;
        private DevExpress.XtraGrid.Columns.GridColumn colFirmaGorev;
        private DevExpress.XtraGrid.Columns.GridColumn colUBorc;
        private DevExpress.XtraGrid.Columns.GridColumn colUOdenen;
        private DevExpress.XtraGrid.Columns.GridColumn colUBakiye;
        private DevExpress.XtraGrid.Columns.GridColumn colSubeAd;
        private DevExpress.XtraGrid.Columns.GridColumn colReferansUye;
        private DevExpress.XtraGrid.Columns.GridColumn colUyelikGunSayi;
        private DevExpress.XtraGrid.Columns.GridColumn colCalistigiKurum;
        private DevExpress.XtraGrid.Columns.GridColumn colUyeDurumID;
        private DevExpress.XtraGrid.Columns.GridColumn colSecim;
        private DevExpress.XtraGrid.Columns.GridColumn Isim;
        private DevExpress.XtraBars.BarButtonItem MenuTumunuSec;
        private DevExpress.XtraBars.BarButtonItem MenuSecimleriKaldir;
        private DevExpress.XtraBars.PopupMenu SagMenu;
        private DevExpress.XtraEditors.LabelControl labelControl44;
        private DevExpress.XtraEditors.ButtonEdit KararNo;
        private DevExpress.XtraEditors.LabelControl labelControl46;
        private DevExpress.XtraEditors.PopupContainerControl popupContainerFirmalar;
        private DevExpress.XtraEditors.PopupContainerEdit Firmalar;
        private DevExpress.XtraEditors.LabelControl labelControl47;
        private DevExpress.XtraEditors.ButtonEdit KararSayfaNo;
        private DevExpress.XtraEditors.LabelControl labelControl45;
        private DevExpress.XtraEditors.ImageComboBoxEdit cbBorcDurumu;
        private DevExpress.XtraEditors.SpinEdit BitUBakiye;
        private DevExpress.XtraEditors.SpinEdit BasUBakiye;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel4;
        private DevExpress.XtraTreeList.TreeList TreeSecimler;
        private DevExpress.XtraTreeList.Columns.TreeListColumn colSecimSektorveyaUrun;
        private DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit CmdSecimKaldir;
        private DevExpress.XtraEditors.SimpleButton CmdSektorSec;
        private DevExpress.XtraEditors.ButtonEdit Sektoru;
        private DevExpress.XtraEditors.LabelControl labelControl48;
        private DevExpress.XtraEditors.ButtonEdit UyelikKategorisi;
        private DevExpress.XtraEditors.LabelControl labelControl51;
        private DevExpress.XtraEditors.ButtonEdit Yapisi;
        private DevExpress.XtraEditors.LabelControl labelControl50;
        private DevExpress.XtraEditors.ButtonEdit Olcek;
        private DevExpress.XtraEditors.LabelControl labelControl49;
        private DevExpress.XtraEditors.CheckedComboBoxEdit Sube;
        private DevExpress.XtraTab.XtraTabPage TabNufusBilg;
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
        private DevExpress.XtraEditors.TextEdit BitYas;
        private DevExpress.XtraEditors.ButtonEdit Yas;
        private DevExpress.XtraEditors.LabelControl labelControl70;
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
        private DevExpress.XtraEditors.LabelControl labelControl77;
        private DevExpress.XtraTab.XtraTabPage TabKategoriler;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel5;
        private DevExpress.XtraEditors.ImageListBoxControl listBoxGrupSecim;
        private System.Windows.Forms.Panel panel5;
        private DevExpress.XtraEditors.LabelControl labelControl78;
        private DevExpress.XtraEditors.RadioGroup KategoriKriterTip;
        private DevExpress.XtraEditors.SimpleButton CmdKategoriSecim;

        private XPServerCollectionSource xpoServer = null;
        private ArrayList GridColumnVisibleTrue = new ArrayList();
        /// <summary>
        /// Starts as an empty list rather than null, so Count can be read before anything is added.
        /// </summary>
        public List<M_UyeKart> ListSecimUyeler = new List<M_UyeKart>();
        public DialogResult Soru = DialogResult.None;
        /// <summary>
        /// Left null here. SetDefault only counts the editors into SecimGrupByDiziBoyut and does
        /// not build this array.
        /// </summary>
        public List<M_Secim>[] SecimGrupBy = null;
        /// <summary>
        /// Starts at zero and is raised only inside SetDefault, once for each ButtonEdit given
        /// SecimGrupBy_ButtonClick.
        /// </summary>
        private int SecimGrupByDiziBoyut = 0;
        public ctlUyeFiltreFirmalar objUyeFiltreFirmalar = null;
        private string SektorKodlar = string.Empty;
        private UysFiltreLib.Forms.FrmSecim_Kategoriler oformKategori = null;
        private ArrayList DiziGrupKod = new ArrayList();
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Builds the designer controls first, then runs SetDefault. Construction therefore also
        /// runs the six lookup queries.
        /// </summary>
        public FrmFltUyeFiltre()
        {
            // This must come before SetDefault, which reads TabCtl and the checked combo boxes;
            // they are null until InitializeComponent has run.
            InitializeComponent();
            SetDefault();
        }


        #region SetDefault

        /// <summary>
        /// Wires the editors on the tab pages and loads the lookup lists. It runs once, from the
        /// constructor. A second call would attach every handler again, add every list item twice
        /// and push SecimGrupByDiziBoyut past the number of wired editors.
        /// </summary>
        private void SetDefault()
        {
            // Only pages that are direct children of TabCtl are visited.
            foreach (var obj in TabCtl.Controls)
            {
                // Types are matched by their exact full name, not with "is". DateEdit derives from
                // ButtonEdit, and ButtonEdit from TextEdit. An "is" test would let one DateEdit
                // pass all three checks below, attaching Enter_KeyDown up to three times and also
                // giving it SecimGrupBy_ButtonClick. Exact matching also means derived editors
                // such as SpinEdit, ImageComboBoxEdit, CheckedComboBoxEdit and PopupContainerEdit
                // match no branch and get no Enter handling.
                if (obj.GetType().ToString() == "DevExpress.XtraTab.XtraTabPage")
                {
                    DevExpress.XtraTab.XtraTabPage xtraTabPage = ((DevExpress.XtraTab.XtraTabPage)obj);
                    if (xtraTabPage != null)
                    {
                        // Only the page's own direct controls are visited. Editors placed inside a
                        // panel or layout panel on a page are never reached and get no handlers.
                        foreach (Object obj2 in xtraTabPage.Controls)
                        {
                            //Tarih alanlarında enter event
                            if (obj2.GetType().ToString() == "DevExpress.XtraEditors.DateEdit")
                            {
                                DevExpress.XtraEditors.DateEdit txtTextEdit = ((DevExpress.XtraEditors.DateEdit)obj2);

                                txtTextEdit.KeyDown += new KeyEventHandler(Enter_KeyDown);
                            }
                            // Exact match, so DateEdit controls handled just above do not enter
                            // this branch.
                            if (obj2.GetType().ToString() == "DevExpress.XtraEditors.ButtonEdit")
                            {
                                DevExpress.XtraEditors.ButtonEdit txtTextEdit = ((DevExpress.XtraEditors.ButtonEdit)obj2);
                                // ButtonEdits on the TabEgitim and TabFirma pages, and those with
                                // the names listed here, get no SecimGrupBy_ButtonClick and are
                                // left out of the count. They still get Enter handling below.
                                if (xtraTabPage.Name != "TabEgitim" && txtTextEdit.Name != "Sektoru" && txtTextEdit.Name != "KategoriNace" && txtTextEdit.Name != "Olcek" && txtTextEdit.Name != "Yapisi" && txtTextEdit.Name != "UyelikKategorisi" && xtraTabPage.Name != "TabFirma")
                                {
                                    txtTextEdit.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.SecimGrupBy_ButtonClick);
                                    // Kept in step with the handler attached just above. After
                                    // SetDefault it equals the number of editors wired to
                                    // SecimGrupBy_ButtonClick. For example, six eligible
                                    // ButtonEdits on one page and four on another give 10.
                                    SecimGrupByDiziBoyut++;
                                }
                                // Attached to every ButtonEdit found, whether or not it was
                                // excluded above.
                                txtTextEdit.KeyDown += new KeyEventHandler(Enter_KeyDown);
                            }
                            // Only plain TextEdit controls reach this branch, because ButtonEdit
                            // and DateEdit are matched by exact type above.
                            if (obj2.GetType().ToString() == "DevExpress.XtraEditors.TextEdit")
                            {
                                DevExpress.XtraEditors.TextEdit txtTextEdit = ((DevExpress.XtraEditors.TextEdit)obj2);

                                txtTextEdit.KeyDown += new KeyEventHandler(Enter_KeyDown);
                            }
                        }
                    }
                }
            }



            //Fill combo boxes
            DataTable dt = DBFunctions.GetDataTable("Select * From P_UyeDurum");
            // An empty filter and an empty sort return every current row in the order the table
            // holds them. The list therefore follows the order the query returned; only the
            // association query sorts, by DernekAd.
            DataRow[] dr = dt.Select("", "", DataViewRowState.CurrentRows);
            // Shared by all six loops; it only points at the current row.
            DataRow r;
            foreach (DataRow row in dr)
            {
                r = row;
                // Each item stores the row's ID as its value and shows the name as its caption. A
                // null name gives an empty caption, because DBNull.ToString() returns an empty
                // string. Two rows with the same name appear as two items with different values.
                UyeDurumId.Properties.Items.Add(r["UyeDurumID"], r["UyeDurumAd"].ToString());
            }

            // Same pattern: the value comes from UyeGorevID and the caption from UyeGorevAd.
            dt = DBFunctions.GetDataTable("Select * From P_UyeGorev");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                r = row;
                UyeGorevId.Properties.Items.Add(r["UyeGorevID"], r["UyeGorevAd"].ToString());
            }

            // Same pattern: the value comes from UyeGrupID and the caption from UyeGrupAd.
            dt = DBFunctions.GetDataTable("Select * From P_UyeGrubu");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                r = row;
                UyeGrupId.Properties.Items.Add(r["UyeGrupID"], r["UyeGrupAd"].ToString());
            }

            // Same pattern for education status: the value comes from EgtDurumID and the caption
            // from EgtDurumAd.
            dt = DBFunctions.GetDataTable("Select * From P_EgtDurum");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                r = row;
                EgtDurumId.Properties.Items.Add(r["EgtDurumID"], r["EgtDurumAd"].ToString());
            }

            // Same pattern for branches: the value comes from SubeID and the caption from SubeAd.
            dt = DBFunctions.GetDataTable("Select * From P_Sube");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                r = row;
                Sube.Properties.Items.Add(r["SubeID"], r["SubeAd"].ToString());
            }

            // Sorted in the query, so the association list is alphabetical by DernekAd. None of
            // the other five lists is sorted here.
            dt = DBFunctions.GetDataTable("Select * From M_DernekTanim Order By DernekAd");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                r = row;
                DernekID.Properties.Items.Add(r["DernekID"], r["DernekAd"].ToString());
            }
            // Called last, after every editor is wired and every list is filled.
            InitColumnVisibleTrue();
        }
            #endregion
    }
}
