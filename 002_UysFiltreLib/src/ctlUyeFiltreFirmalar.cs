using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Linq;
using System.Windows.Forms;

namespace UysFiltreLib
{
    /// <summary>
    /// Firm picker shown in the member filter's firm popup. Lists the firms of M_FirmaKart whose
    /// name starts with the search text; ticked firms stay in ItemsSeciliFirmalar across searches
    /// and popups, and the filter turns them into its FirmaID criterion.
    /// </summary>
    public partial class ctlUyeFiltreFirmalar : UserControl
    {
        public List<M_FirmaKart> ItemsSeciliFirmalar = new List<M_FirmaKart>();
        /// <summary>
        /// Set by every tick change; the filter resets it once it has cleared its text.
        /// </summary>
        public bool SecimYapildimi = false;

        public ctlUyeFiltreFirmalar()
        {
            InitializeComponent();
        }

        public void InitData()
        {
            SetArabul(string.Empty);
        }

        public void SetArabul(string Arama)
        {
            DataTable dt = new DataTable();
            using (SqlDataAdapter da = new SqlDataAdapter("SELECT FirmaID, FirmaAd FROM M_FirmaKart WHERE KartTipi=1 And IsDeleted=0 And (@DernekID=-1 Or DernekID=@DernekID) And FirmaAd Like @Arama ORDER BY FirmaAd", Variables.ConnectionString))
            {
                da.SelectCommand.Parameters.AddWithValue("@DernekID", Variables.DernekId);
                da.SelectCommand.Parameters.AddWithValue("@Arama", (Arama ?? string.Empty) + "%");
                da.Fill(dt);
            }
            // Firms picked in an earlier search show ticked again.
            dt.Columns.Add("Secim", typeof(bool));
            foreach (DataRow row in dt.Rows)
                row["Secim"] = ItemsSeciliFirmalar.Any(q => q.FirmaID == Convert.ToDecimal(row["FirmaID"]));
            gridFirmalar.DataSource = dt;
        }

        private void txtArama_ButtonClick(object sender, DevExpress.XtraEditors.Controls.ButtonPressedEventArgs e)
        {
            // The sender is the editor open in the bar, holding the typed text.
            SetArabul(((DevExpress.XtraEditors.BaseEdit)sender).Text);
        }

        private void gridView1_CellValueChanging(object sender, DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs e)
        {
            // Only the Secim column is editable, so every change is a tick or an untick.
            decimal FirmaID = Convert.ToDecimal(gridView1.GetFocusedRowCellValue("FirmaID"));
            ItemsSeciliFirmalar.RemoveAll(q => q.FirmaID == FirmaID);
            if (Convert.ToBoolean(e.Value))
                ItemsSeciliFirmalar.Add(new M_FirmaKart { FirmaID = FirmaID, FirmaAd = gridView1.GetFocusedRowCellValue("FirmaAd").ToString() });
            SecimYapildimi = true;
        }
    }
}
