/*
 * Lists the M_Secim items of GetGrupBy in a grid with a tick column, and turns the ticked ones
 * into a semicolon-joined list of AlanAd values in GetSelectIn. The caller must set GetGrupBy
 * before the form loads.
 */
#region Using Directives

using System;
using System.Linq;
using System.Collections.Generic;
using DevExpress.XtraEditors;

#endregion

namespace UysFiltreLib
{
    /// <summary>
    /// Çok seçimli Kategori, Gruplama, Cinsiyet, TC Kimlik, Birlik/Grup Filtreleme formu
    /// </summary>
    public partial class FrmSecim_GrupBy : XtraForm
    {
        #region Variables
        public List<M_Secim> GetGrupBy;
        public string GetSelectIn;
        #endregion

        public FrmSecim_GrupBy()
        {
            InitializeComponent();
            // The field column takes the form's caption as its header.
            colAlanAd.Caption = this.Text;
        }

        #region Form Events

        private void FrmSecim_GrupBy_Load(object sender, EventArgs e)
        {
            gridControl1.DataSource = GetGrupBy.ToList();
        }

        private void CmdTamam_Click(object sender, EventArgs e)
        {
            var GetSecim = GetGrupBy
                .Where(q => q.Secim)
                .OrderBy(q => q.AlanAd).ToList();

            // Names are appended in AlanAd order to any existing GetSelectIn, so ticks on "Yas"
            // and "Ad" give "Ad;Yas".
            foreach (var get in GetSecim)
                GetSelectIn += (!string.IsNullOrEmpty(GetSelectIn) ? ";" : string.Empty) + get.AlanAd;

            Close();
        }
        private void CmdIptal_Click(object sender, EventArgs e)
        {
            var GetSecim = GetGrupBy
                .Where(q => q.Secim)
                .OrderBy(q => q.AlanAd).ToList();

            this.GetSelectIn = string.Empty;

            // Clears the ticks on the items themselves and empties GetSelectIn before closing.
            foreach (var get in GetSecim) get.Secim = false;

            this.GetSelectIn = string.Empty;
            Close();
        }
        #endregion

    }
}
