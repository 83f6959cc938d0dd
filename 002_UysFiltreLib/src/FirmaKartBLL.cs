/*
 * Holds the company sector lookup and the data shapes for company records, selection rows and
 * sectors. GetFirmaSektorler loads every sector row once into the static FirmaSektorler cache
 * through DBFunctions.GetDataTable. GetFirmaBySektorId takes a ';'-separated list of sector ids
 * and expands it with each found sector's parent chain, reading either a passed list or that
 * cache. The one-argument overload therefore needs GetFirmaSektorler to have run first.
 * M_FirmaKart, M_Secim and P_FirmaSektorler are plain property bags with no logic of their own.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace UysFiltreLib
{
    /// <summary>
    /// The sector methods read no instance fields and the cache is static, so results do not depend
    /// on which instance is used.
    /// </summary>
    public class FirmaKartBLL
    {
        #region Sektor bloğu
        /// <summary>
        /// Null until GetFirmaSektorler first loads it whole. After that the same list is kept for
        /// the life of the process and is never reloaded here. The one-argument GetFirmaBySektorId reads
        /// this field directly.
        /// </summary>
        public static List<P_FirmaSektorler> FirmaSektorler = null;

        /// <summary>
        /// Returns the shared cache, querying the database only while the field is still null. Rows
        /// come ordered by SektorAd, and the list keeps that order. Every row needs numeric
        /// SektorId and ParentId values, since Convert.ToInt32 throws on DBNull.
        /// </summary>
        public static List<P_FirmaSektorler> GetFirmaSektorler()
        {
            if (FirmaSektorler == null)
            {
                List<P_FirmaSektorler> Sektorler = new List<P_FirmaSektorler>();
                DataTable dt = DBFunctions.GetDataTable("Select SektorId, SektorAd, ParentId From P_FirmaSektorler Order By SektorAd");
                // An empty filter and an empty sort return the current rows in table order, so the
                // ORDER BY of the query is kept.
                DataRow[] rows = dt.Select("", "", DataViewRowState.CurrentRows);
                foreach (DataRow dr in rows)
                {
                    // Only SektorId, SektorAd and ParentId are filled here. ImageIndex stays 0 and
                    // UstSektorAd stays null.
                    P_FirmaSektorler packItem = new P_FirmaSektorler();
                    packItem.SektorId = Convert.ToInt32(dr["SektorId"]);
                    packItem.SektorAd = dr["SektorAd"].ToString();
                    packItem.ParentId = Convert.ToInt32(dr["ParentId"]);
                    Sektorler.Add(packItem);
                }
                // Kept only once every row is read, so a failed load is tried again on the next call.
                FirmaSektorler = Sektorler;
            }
            // Once loaded, every caller gets the same list instance. Adding to or removing from
            // the returned list changes what all later callers see.
            return FirmaSektorler;
        }

       
        


        //Aranan Sektör Idleri Parent Idleri ile tüm Secili Sektör Listesine kaydediliyor
        public List<P_FirmaSektorler> GetFirmaBySektorId(string SektorIdler, List<P_FirmaSektorler> BelekSektorler)
        {
            // Builds a new result list on each call. Each non-blank id that exists in
            // BelekSektorler and is not yet in the result is added after its ancestors, which are
            // found by following ParentId until no matching sector exists. Ids missing from
            // BelekSektorler are skipped without error. A piece that is not an integer makes
            // Convert.ToInt32 throw FormatException.
            List<P_FirmaSektorler> TumSecSektorler = new List<P_FirmaSektorler>();
            // A trailing or doubled separator, as in "3;;5;", yields empty pieces that the check
            // below skips.
            string[] ArananSektorIdler = SektorIdler.Split(';');
            foreach (String ArananSektorId in ArananSektorIdler)
            {
                // IsNullOrWhiteSpace also drops pieces made only of spaces, such as the middle one
                // in "3; ;5".
                if (!string.IsNullOrWhiteSpace(ArananSektorId))
                {
                    P_FirmaSektorler SektorItem = BelekSektorler.Where(q => q.SektorId == Convert.ToInt32(ArananSektorId)).FirstOrDefault();
                    if (SektorItem != null)
                    {
                        // A sector already in the result, whether listed earlier or added as an
                        // ancestor, is skipped together with its parent walk.
                        P_FirmaSektorler PackItem = TumSecSektorler.Where(q => q.SektorId == Convert.ToInt32(ArananSektorId)).FirstOrDefault();
                        if (PackItem == null)
                        {
                            // With sectors 1 (ParentId 0), 5 (ParentId 1) and 9 (ParentId 5),
                            // input "9" adds 5, then 1, and stops because no sector has id 0. It
                            // finally adds 9, giving [5, 1, 9]. A later "5" in the same input is
                            // then skipped by the check above.
                            P_FirmaSektorler qParentItem = null;
                            int ParentSektorId = SektorItem.ParentId;
                            do
                            {
                                qParentItem = BelekSektorler.Where(q => q.SektorId == ParentSektorId).FirstOrDefault();
                                if (qParentItem != null)
                                {
                                    ParentSektorId = qParentItem.ParentId;
                                    // The walk continues past ancestors already present and adds
                                    // only the missing ones. With input "5;9" the result is [1, 5,
                                    // 9], because 5 and 1 are found again but not added twice.
                                    P_FirmaSektorler PackItem2 = TumSecSektorler.Where(q => q.SektorId == qParentItem.SektorId).FirstOrDefault();
                                    if (PackItem2 == null)
                                        TumSecSektorler.Add(qParentItem);
                                }
                            } while (qParentItem != null);
                            // Each sector lands after its own ancestors, which run from nearest
                            // parent to root, so the result is not ordered root to leaf.
                            TumSecSektorler.Add(SektorItem);
                        }
                    }
                }
            }
            // The elements are the same objects held in BelekSektorler, not copies, so changing
            // one also changes the source list's entry.
            return TumSecSektorler;
        }
        public List<P_FirmaSektorler> GetFirmaBySektorId(string SektorIdler)
        {
            // Passes the static cache as it is. If GetFirmaSektorler has not filled it yet and any
            // id is non-blank, the Where call on the null list throws ArgumentNullException.
            return GetFirmaBySektorId(SektorIdler, FirmaSektorler);
        }

        #endregion
    }
    /// <summary>
    /// Carries one company record as plain get/set properties over backing fields, with no checks
    /// or conversions. Members never set keep their defaults: null for strings and the stream, 0
    /// for numbers, false for MarkasiVarmi, and DateTime.MinValue for the two dates.
    /// </summary>
    public class M_FirmaKart
    {
        private decimal _FirmaID;
        /// <summary>
        /// FirmaID is decimal, while DernekID, GirenUser and DuzeltenUser are int.
        /// </summary>
        public decimal FirmaID
        {
            get { return _FirmaID; }
            set { _FirmaID = value; }
        }
        private int _DernekID;
        public int DernekID
        {
            get { return _DernekID; }
            set { _DernekID = value; }
        }
        private string _FirmaKod;
        public string FirmaKod
        {
            get { return _FirmaKod; }
            set { _FirmaKod = value; }
        }
        private string _FirmaAd;
        public string FirmaAd
        {
            get { return _FirmaAd; }
            set { _FirmaAd = value; }
        }
        private string _Adres;
        public string Adres
        {
            get { return _Adres; }
            set { _Adres = value; }
        }
        private string _AdresUlke;
        public string AdresUlke
        {
            get { return _AdresUlke; }
            set { _AdresUlke = value; }
        }
        private string _AdresIl;
        public string AdresIl
        {
            get { return _AdresIl; }
            set { _AdresIl = value; }
        }
        private string _AdresIlce;
        public string AdresIlce
        {
            get { return _AdresIlce; }
            set { _AdresIlce = value; }
        }
        private string _PostaKod;
        public string PostaKod
        {
            get { return _PostaKod; }
            set { _PostaKod = value; }
        }
        private string _Telefon;
        public string Telefon
        {
            get { return _Telefon; }
            set { _Telefon = value; }
        }
        private string _Faks;
        public string Faks
        {
            get { return _Faks; }
            set { _Faks = value; }
        }
        private string _EMail;
        public string EMail
        {
            get { return _EMail; }
            set { _EMail = value; }
        }
        private string _WebAdres;
        public string WebAdres
        {
            get { return _WebAdres; }
            set { _WebAdres = value; }
        }
        private string _VergiDaire;
        public string VergiDaire
        {
            get { return _VergiDaire; }
            set { _VergiDaire = value; }
        }
        private string _VergiNo;
        public string VergiNo
        {
            get { return _VergiNo; }
            set { _VergiNo = value; }
        }
        /// <summary>
        /// Borc, Alacak and Bakiye are stored separately. Nothing in this class derives Bakiye from
        /// the other two, so each holds only what was assigned to it.
        /// </summary>
        private double _Borc;
        public double Borc
        {
            get { return _Borc; }
            set { _Borc = value; }
        }
        private double _Alacak;
        public double Alacak
        {
            get { return _Alacak; }
            set { _Alacak = value; }
        }
        private double _Bakiye;
        public double Bakiye
        {
            get { return _Bakiye; }
            set { _Bakiye = value; }
        }
        private string _YetkiliKisi;
        public string YetkiliKisi
        {
            get { return _YetkiliKisi; }
            set { _YetkiliKisi = value; }
        }
        private string _YetkiliTelefon;
        public string YetkiliTelefon
        {
            get { return _YetkiliTelefon; }
            set { _YetkiliTelefon = value; }
        }
        private DateTime _GirenTarih;
        private int _GirenUser;
        public int GirenUser
        {
            get { return _GirenUser; }
            set { _GirenUser = value; }
        }
        /// <summary>
        /// GirenTarih and DuzeltenTarih are non-nullable DateTime, so an unset date reads as
        /// DateTime.MinValue rather than null.
        /// </summary>
        public DateTime GirenTarih
        {
            get { return _GirenTarih; }
            set { _GirenTarih = value; }
        }
        private int _DuzeltenUser;
        public int DuzeltenUser
        {
            get { return _DuzeltenUser; }
            set { _DuzeltenUser = value; }
        }
        private DateTime _DuzeltenTarih;
        public DateTime DuzeltenTarih
        {
            get { return _DuzeltenTarih; }
            set { _DuzeltenTarih = value; }
        }
        //-----------view listesi baslangic--------------
        private int _KartTipi;
        /// <summary>
        /// KartTipi is a bare int; no values are defined or checked here.
        /// </summary>
        public int KartTipi
        {
            get { return _KartTipi; }
            set { _KartTipi = value; }
        }
        private string _Sektoru;
        public string Sektoru
        {
            get { return _Sektoru; }
            set { _Sektoru = value; }
        }
        private string _FaaliyetTuru;
        public string FaaliyetTuru
        {
            get { return _FaaliyetTuru; }
            set { _FaaliyetTuru = value; }
        }

        /// <summary>
        /// KurulusYili is an int and reads 0 when not set.
        /// </summary>
        private int _KurulusYili;
        public int KurulusYili
        {
            get { return _KurulusYili; }
            set { _KurulusYili = value; }
        }
        private string _Grup1;
        public string Grup1
        {
            get { return _Grup1; }
            set { _Grup1 = value; }
        }
        private string _Kategori;
        public string Kategori
        {
            get { return _Kategori; }
            set { _Kategori = value; }
        }
        private string _KategoriNace;
        public string KategoriNace
        {
            get { return _KategoriNace; }
            set { _KategoriNace = value; }
        }
        private string _TicariSicilNo;
        public string TicariSicilNo
        {
            get { return _TicariSicilNo; }
            set { _TicariSicilNo = value; }
        }
        private string _TicariOdaGrupNo;

        public string TicariOdaGrupNo
        {
            get { return _TicariOdaGrupNo; }
            set { _TicariOdaGrupNo = value; }
        }
        private string _SanayiOdaGrupNo;

        public string SanayiOdaGrupNo
        {
            get { return _SanayiOdaGrupNo; }
            set { _SanayiOdaGrupNo = value; }
        }
        private string _SanayiSicilNo;

        public string SanayiSicilNo
        {
            get { return _SanayiSicilNo; }
            set { _SanayiSicilNo = value; }
        }
        /// <summary>
        /// GenelCirosu, IhracatCirosu and IthalatCirosu are strings, so no number format is applied
        /// or checked here.
        /// </summary>
        private string _GenelCirosu;
        public string GenelCirosu
        {
            get { return _GenelCirosu; }
            set { _GenelCirosu = value; }
        }
        private string _IhracatCirosu;

        public string IhracatCirosu
        {
            get { return _IhracatCirosu; }
            set { _IhracatCirosu = value; }
        }
        private string _IthalatCirosu;

        public string IthalatCirosu
        {
            get { return _IthalatCirosu; }
            set { _IthalatCirosu = value; }
        }
        private string _SSKSicilNo;
        public string SSKSicilNo
        {
            get { return _SSKSicilNo; }
            set { _SSKSicilNo = value; }
        }
        /// <summary>
        /// CalisanSayisi is an int, unlike the string members around it, and reads 0 when not set.
        /// </summary>
        private int _CalisanSayisi;
        public int CalisanSayisi
        {
            get { return _CalisanSayisi; }
            set { _CalisanSayisi = value; }
        }
        private string _KomiteKodu;
        public string KomiteKodu
        {
            get { return _KomiteKodu; }
            set { _KomiteKodu = value; }
        }
        private string _UrettigiUrunler;
        public string UrettigiUrunler
        {
            get { return _UrettigiUrunler; }
            set { _UrettigiUrunler = value; }
        }
        private string _TicaretiniYaptigiUrunler;

        public string TicaretiniYaptigiUrunler
        {
            get { return _TicaretiniYaptigiUrunler; }
            set { _TicaretiniYaptigiUrunler = value; }
        }
        private string _IthalatYaptigiUrunler;

        public string IthalatYaptigiUrunler
        {
            get { return _IthalatYaptigiUrunler; }
            set { _IthalatYaptigiUrunler = value; }
        }
        private string _IthalatYaptigiUlkeler;

        public string IthalatYaptigiUlkeler
        {
            get { return _IthalatYaptigiUlkeler; }
            set { _IthalatYaptigiUlkeler = value; }
        }

        /// <summary>
        /// IthalatYaptigiUlkeler through IthalatYaptigiUlkeler5 are five separate strings rather
        /// than a collection. Nothing here fills them in order or keeps their values distinct.
        /// </summary>
        private string _IthalatYaptigiUlkeler2;
        public string IthalatYaptigiUlkeler2
        {
            get { return _IthalatYaptigiUlkeler2; }
            set { _IthalatYaptigiUlkeler2 = value; }
        }

        private string _IthalatYaptigiUlkeler3;
        public string IthalatYaptigiUlkeler3
        {
            get { return _IthalatYaptigiUlkeler3; }
            set { _IthalatYaptigiUlkeler3 = value; }
        }

        private string _IthalatYaptigiUlkeler4;
        public string IthalatYaptigiUlkeler4
        {
            get { return _IthalatYaptigiUlkeler4; }
            set { _IthalatYaptigiUlkeler4 = value; }
        }

        private string _IthalatYaptigiUlkeler5;
        public string IthalatYaptigiUlkeler5
        {
            get { return _IthalatYaptigiUlkeler5; }
            set { _IthalatYaptigiUlkeler5 = value; }
        }

        private string _IhracatYaptigiUrunler;

        public string IhracatYaptigiUrunler
        {
            get { return _IhracatYaptigiUrunler; }
            set { _IhracatYaptigiUrunler = value; }
        }
        private string _IhracatYaptigiUlkeler;

        public string IhracatYaptigiUlkeler
        {
            get { return _IhracatYaptigiUlkeler; }
            set { _IhracatYaptigiUlkeler = value; }
        }

        /// <summary>
        /// IhracatYaptigiUlkeler uses the same five-slot layout, and each of the five is set on its
        /// own.
        /// </summary>
        private string _IhracatYaptigiUlkeler2;
        public string IhracatYaptigiUlkeler2
        {
            get { return _IhracatYaptigiUlkeler2; }
            set { _IhracatYaptigiUlkeler2 = value; }
        }
        private string _IhracatYaptigiUlkeler3;
        public string IhracatYaptigiUlkeler3
        {
            get { return _IhracatYaptigiUlkeler3; }
            set { _IhracatYaptigiUlkeler3 = value; }
        }
        private string _IhracatYaptigiUlkeler4;
        public string IhracatYaptigiUlkeler4
        {
            get { return _IhracatYaptigiUlkeler4; }
            set { _IhracatYaptigiUlkeler4 = value; }
        }
        private string _IhracatYaptigiUlkeler5;
        public string IhracatYaptigiUlkeler5
        {
            get { return _IhracatYaptigiUlkeler5; }
            set { _IhracatYaptigiUlkeler5 = value; }
        }

        private string _DagiticiBayisiOlduguMarkalar;

        public string DagiticiBayisiOlduguMarkalar
        {
            get { return _DagiticiBayisiOlduguMarkalar; }
            set { _DagiticiBayisiOlduguMarkalar = value; }
        }
        private string _SatinAldigiHammaddeYariMamul;

        public string SatinAldigiHammaddeYariMamul
        {
            get { return _SatinAldigiHammaddeYariMamul; }
            set { _SatinAldigiHammaddeYariMamul = value; }
        }
        private string _SattigiHamMaddeler;

        public string SattigiHamMaddeler
        {
            get { return _SattigiHamMaddeler; }
            set { _SattigiHamMaddeler = value; }
        }
        private string _KullandigiMakineler;

        public string KullandigiMakineler
        {
            get { return _KullandigiMakineler; }
            set { _KullandigiMakineler = value; }
        }
        private string _BagOldOdaBirlikDernek;

        public string BagOldOdaBirlikDernek
        {
            get { return _BagOldOdaBirlikDernek; }
            set { _BagOldOdaBirlikDernek = value; }
        }
        private string _CompanyName;
        public string CompanyName
        {
            get { return _CompanyName; }
            set { _CompanyName = value; }
        }
        private string _IthatEdilenHammadde;

        public string IthatEdilenHammadde
        {
            get { return _IthatEdilenHammadde; }
            set { _IthatEdilenHammadde = value; }
        }

        private string _ProductsImported;

        public string ProductsImported
        {
            get { return _ProductsImported; }
            set { _ProductsImported = value; }
        }
        private string _ImportCountry;

        public string ImportCountry
        {
            get { return _ImportCountry; }
            set { _ImportCountry = value; }
        }
        private string _ProductsExported;

        public string ProductsExported
        {
            get { return _ProductsExported; }
            set { _ProductsExported = value; }
        }
        private string _ExportCountry;

        public string ExportCountry
        {
            get { return _ExportCountry; }
            set { _ExportCountry = value; }
        }
        /// <summary>
        /// Telefon2 and Telefon3 are separate from Telefon, with no rule here on which one is
        /// filled first.
        /// </summary>
        private string _Telefon2;

        public string Telefon2
        {
            get { return _Telefon2; }
            set { _Telefon2 = value; }
        }
        private string _Telefon3;

        public string Telefon3
        {
            get { return _Telefon3; }
            set { _Telefon3 = value; }
        }

        private string _KaliteGuvenlik;

        public string KaliteGuvenlik
        {
            get { return _KaliteGuvenlik; }
            set { _KaliteGuvenlik = value; }
        }

        private string _FirmaAcikAlan;
        public string FirmaAcikAlan { get { return _FirmaAcikAlan; } set { _FirmaAcikAlan = value; } }

        private string _FirmaKapaliAlan;
        public string FirmaKapaliAlan { get { return _FirmaKapaliAlan; } set { _FirmaKapaliAlan = value; } }

        private string _Belgeleriniz;
        public string Belgeleriniz { get { return _Belgeleriniz; } set { _Belgeleriniz = value; } }

        /// <summary>
        /// OzelAlan1 to OzelAlan5 are five independent strings with no meaning attached in this
        /// class.
        /// </summary>
        private string _OzelAlan1;
        public string OzelAlan1 { get { return _OzelAlan1; } set { _OzelAlan1 = value; } }
        private string _OzelAlan2;
        public string OzelAlan2 { get { return _OzelAlan2; } set { _OzelAlan2 = value; } }
        private string _OzelAlan3;
        public string OzelAlan3 { get { return _OzelAlan3; } set { _OzelAlan3 = value; } }
        private string _OzelAlan4;
        public string OzelAlan4 { get { return _OzelAlan4; } set { _OzelAlan4 = value; } }
        private string _OzelAlan5;
        public string OzelAlan5 { get { return _OzelAlan5; } set { _OzelAlan5 = value; } }


        /// <summary>
        /// MarkasiVarmi and Markalar are set independently; nothing keeps the flag in step with the
        /// text.
        /// </summary>
        private bool _MarkasiVarmi;
        public bool MarkasiVarmi { get { return _MarkasiVarmi; } set { _MarkasiVarmi = value; } }

        private string _Markalar;
        public string Markalar { get { return _Markalar; } set { _Markalar = value; } }

        private string _Olcek;
        public string Olcek { get { return _Olcek; } set { _Olcek = value; } }

        private string _Yapisi;
        public string Yapisi { get { return _Yapisi; } set { _Yapisi = value; } }

        private string _UyelikKategorisi;
        public string UyelikKategorisi { get { return _UyelikKategorisi; } set { _UyelikKategorisi = value; } }
        /// <summary>
        /// DernekAd is not looked up from DernekID here; both hold whatever was assigned to them.
        /// </summary>
        private string _DernekAd;
        public string DernekAd { get { return _DernekAd; } set { _DernekAd = value; } }

        private string _FaaliyetAlanlari;
        public string FaaliyetAlanlari { get { return _FaaliyetAlanlari; } set { _FaaliyetAlanlari = value; } }

        //-----------view listesi bitis------------------
        private string _UyeAd;
        public string UyeAd
        {
            get { return _UyeAd; }
            set { _UyeAd = value; }
        }
        /// <summary>
        /// The setter keeps the given stream reference. The class does not copy, rewind or dispose
        /// it, so the stream stays the caller's to manage.
        /// </summary>
        private System.IO.MemoryStream _ResimMemoryStream;
        public System.IO.MemoryStream ResimMemoryStream { get { return _ResimMemoryStream; } set { _ResimMemoryStream = value; } }

    }
    /// <summary>
    /// A general selection row made of plain properties: a bool Secim flag, an AlanAd string, an
    /// int Id, an Aciklama string, an IsDeleted flag and numbered spare slots of double, int and
    /// decimal. Each slot holds its type's default until set.
    /// </summary>
    public class M_Secim
    {
        private bool _Secim;
        public bool Secim
        {
            get { return _Secim; }
            set { _Secim = value; }
        }
        private string _AlanAd;
        public string AlanAd
        {
            get { return _AlanAd; }
            set { _AlanAd = value; }
        }
        /// <summary>
        /// Id defaults to 0, so an unset row and a row with Id 0 look the same.
        /// </summary>
        private int _Id;
        public int Id
        {
            get { return _Id; }
            set { _Id = value; }
        }
        private double _OzelDouble1;
        public double OzelDouble1
        {
            get { return _OzelDouble1; }
            set { _OzelDouble1 = value; }
        }
        private int _OzelInt1;
        public int OzelInt1
        {
            get { return _OzelInt1; }
            set { _OzelInt1 = value; }
        }
        private string _Aciklama;
        public string Aciklama
        {
            get { return _Aciklama; }
            set { _Aciklama = value; }
        }
        /// <summary>
        /// IsDeleted is only a flag; nothing in this class removes or hides the object when it is
        /// true.
        /// </summary>
        private bool _IsDeleted;
        public bool IsDeleted
        {
            get { return _IsDeleted; }
            set { _IsDeleted = value; }
        }
        private decimal _OzelDecimal1;

        public decimal OzelDecimal1
        {
            get { return _OzelDecimal1; }
            set { _OzelDecimal1 = value; }
        }
        private decimal _OzelDecimal2;

        public decimal OzelDecimal2
        {
            get { return _OzelDecimal2; }
            set { _OzelDecimal2 = value; }
        }
        private int _OzelInt2;

        public int OzelInt2
        {
            get { return _OzelInt2; }
            set { _OzelInt2 = value; }
        }
        private int _OzelInt3;

        public int OzelInt3
        {
            get { return _OzelInt3; }
            set { _OzelInt3 = value; }
        }
    }
    /// <summary>
    /// One sector node. ParentId points to another node's SektorId, and GetFirmaBySektorId follows
    /// it upward. A ParentId that matches no loaded SektorId ends that walk.
    /// </summary>
    public class P_FirmaSektorler
    {
        private int _SektorId;
        public int SektorId
        {
            get { return _SektorId; }
            set { _SektorId = value; }
        }
        private string _SektorAd;
        public string SektorAd
        {
            get { return _SektorAd; }
            set { _SektorAd = value; }
        }
        private int _ParentId;
        public int ParentId
        {
            get { return _ParentId; }
            set { _ParentId = value; }
        }
        /// <summary>
        /// ImageIndex and UstSektorAd are not filled by GetFirmaSektorler, so they keep 0 and null
        /// unless a caller sets them.
        /// </summary>
        private int _ImageIndex;

        public int ImageIndex
        {
            get { return _ImageIndex; }
            set { _ImageIndex = value; }
        }
        private string _UstSektorAd;

        public string UstSektorAd
        {
            get { return _UstSektorAd; }
            set { _UstSektorAd = value; }
        }

    }
}
