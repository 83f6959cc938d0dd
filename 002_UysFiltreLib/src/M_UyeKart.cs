/*
 * Holds one member record as a plain mutable object: two decimal identifiers and a set of string
 * fields. Each public property reads and writes its own private field directly, so the class keeps
 * no rules linking values, and callers may fill it in any order.
 */
using DevExpress.Xpo;
using DevExpress.Data.Filtering;

namespace UysFiltreLib
{
    public class M_UyeKart
    {
        /// <summary>
        /// Both decimal fields start at zero, so an unassigned object reads 0 for UyeId and UyeNo
        /// rather than failing.
        /// </summary>
        private decimal _UyeId;
        private decimal _UyeNo;
        /// <summary>
        /// String fields start as null, not empty, until set, so readers must allow null for any
        /// text value.
        /// </summary>
        private string _Isim;
        private string _EMailAdres;
        private string _CepTelefon;

        private string _FirmaAd;
        private string _Sektoru;
        private string _IsTelefon;
        private string _FaksTelefon;
        private string _IsAdresiIl;

        private string _IsAdresiIlce;
        private string _UyeDurumAd;

        private string _UyeGrupAd;
        private string _DernekAd;
        private string _SubeAd;

        /// <summary>
        /// No property checks or converts its value: null strings and negative or fractional
        /// decimals are stored exactly as given.
        /// </summary>
        public decimal UyeId { get => _UyeId; set => _UyeId = value; }
        public decimal UyeNo { get => _UyeNo; set => _UyeNo = value; }
        public string Isim { get => _Isim; set => _Isim = value; }
        public string EMailAdres { get => _EMailAdres; set => _EMailAdres = value; }
        public string CepTelefon { get => _CepTelefon; set => _CepTelefon = value; }

        public string FirmaAd { get => _FirmaAd; set => _FirmaAd = value; }
        public string Sektoru { get => _Sektoru; set => _Sektoru = value; }
        public string IsTelefon { get => _IsTelefon; set => _IsTelefon = value; }
        public string FaksTelefon { get => _FaksTelefon; set => _FaksTelefon = value; }
        public string IsAdresiIl { get => _IsAdresiIl; set => _IsAdresiIl = value; }

        public string IsAdresiIlce { get => _IsAdresiIlce; set => _IsAdresiIlce = value; }

        public string UyeDurumAd { get => _UyeDurumAd; set => _UyeDurumAd = value; }

        public string UyeGrupAd { get => _UyeGrupAd; set => _UyeGrupAd = value; }

        public string DernekAd { get => _DernekAd; set => _DernekAd = value; }

        public string SubeAd { get => _SubeAd; set => _SubeAd = value; }
    }
}
