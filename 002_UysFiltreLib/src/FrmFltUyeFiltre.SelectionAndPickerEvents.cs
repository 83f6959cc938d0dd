/*
 * Handlers for the member filter form's buttons, context menu, grid and drop-down pickers, which
 * build a running list of chosen members and adjust the filter editors. Selected rows are copied
 * into ListSecimUyeler and shown in gridSecimler, while the grid's "Secim" column marks which rows
 * are already taken. The company picker popup, sector and category dialogs and group-by dialogs
 * each open on demand and write their results back into the editors or shared fields. Closing
 * through CmdTamam or CmdIptal records the outcome in Soru, and cancelling also empties the
 * selection list.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using DevExpress.XtraGrid;
using System.Data.SqlClient;
using System.Data;
using DevExpress.XtraGrid.Columns;
using DevExpress.Xpo;
using DevExpress.Data.Filtering;
using UysFiltreLib.Forms;
using DevExpress.XtraEditors.Repository;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.Data.XtraSerializer;
using DevExpress.XtraTreeList;
using DevExpress.XtraBars;
namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre : Form
    {
        private void CmdTumunuSec_Click(object sender, EventArgs e)
        {
            // The caption is changed and repainted straight away so the busy text shows while the
            // loop below runs on the UI thread.
            CmdTumunuSec.Text = "Seçiliyor";
            CmdTumunuSec.Refresh();
            try
            {
                for (int i = 0; i < gridView1.RowCount; i++)
                {
                    // Only rows whose Secim cell is 0 are copied, so running it twice adds nothing
                    // new; for rows marked 0, 1, 0 the second run adds none and the first adds
                    // two.
                    if ((int)gridView1.GetRowCellValue(i, "Secim") == 0)
                    {
                        M_UyeKart objUye = new M_UyeKart();
                        objUye.Isim = gridView1.GetRowCellValue(i, "Isim").ToString();
                        objUye.UyeId = Convert.ToDecimal(gridView1.GetRowCellValue(i, "UyeID"));
                        // UyeNo falls back to 0 when the cell cannot be read as a decimal, while
                        // UyeID goes through Convert and so must hold a convertible value.
                        objUye.UyeNo = TryParse.GetDecimal(gridView1.GetRowCellValue(i, "UyeNo")) ?? 0;
                        // Each optional text column is copied only when the cell is not null,
                        // leaving the member's property unset otherwise.
                        if (gridView1.GetRowCellValue(i, "EMailAdres") != null) objUye.EMailAdres = gridView1.GetRowCellValue(i, "EMailAdres").ToString();
                        if (gridView1.GetRowCellValue(i, "CepTelefon") != null) objUye.CepTelefon = gridView1.GetRowCellValue(i, "CepTelefon").ToString();
                        if (gridView1.GetRowCellValue(i, "FirmaAd") != null) objUye.FirmaAd = gridView1.GetRowCellValue(i, "FirmaAd").ToString();
                        if (gridView1.GetRowCellValue(i, "Sektoru") != null) objUye.Sektoru = gridView1.GetRowCellValue(i, "Sektoru").ToString();
                        if (gridView1.GetRowCellValue(i, "IsTelefon") != null) objUye.IsTelefon = gridView1.GetRowCellValue(i, "IsTelefon").ToString();
                        if (gridView1.GetRowCellValue(i, "FaksTelefon") != null) objUye.FaksTelefon = gridView1.GetRowCellValue(i, "FaksTelefon").ToString();
                        if (gridView1.GetRowCellValue(i, "IsAdresiIl") != null) objUye.IsAdresiIl = gridView1.GetRowCellValue(i, "IsAdresiIl").ToString();
                        if (gridView1.GetRowCellValue(i, "IsAdresiIlce") != null) objUye.IsAdresiIlce = gridView1.GetRowCellValue(i, "IsAdresiIlce").ToString();
                        if (gridView1.GetRowCellValue(i, "UyeDurumAd") != null) objUye.UyeDurumAd = gridView1.GetRowCellValue(i, "UyeDurumAd").ToString();
                        if (gridView1.GetRowCellValue(i, "UyeGrupAd") != null) objUye.UyeGrupAd = gridView1.GetRowCellValue(i, "UyeGrupAd").ToString();
                        if (gridView1.GetRowCellValue(i, "DernekAd") != null) objUye.DernekAd = gridView1.GetRowCellValue(i, "DernekAd").ToString();
                        if (gridView1.GetRowCellValue(i, "SubeAd") != null) objUye.SubeAd = gridView1.GetRowCellValue(i, "SubeAd").ToString();
                        ListSecimUyeler.Add(objUye);
                        // Marking the row as chosen keeps it from being added again on a later
                        // pass.
                        gridView1.SetRowCellValue(i, "Secim", 1);

                    }
                }
                gridView1.RefreshData();
                // ToList hands the grid a new list instance so it rebinds and shows the added
                // members.
                gridSecimler.DataSource = ListSecimUyeler.ToList();
            }
            catch (Exception)
            {
            }
            finally
            {
                // Runs after success or after an exception (which the empty catch ignores), so the
                // button caption is always restored.
                CmdTumunuSec.Text = "Tümünü Seç";
            }
        }

        private void CmdSecimleriKaldir_Click(object sender, EventArgs e)
        {
            // Dropping xpoServer and the selection list before InitData makes the reload start
            // from a fresh data source with no rows marked.
            xpoServer = null;
            ListSecimUyeler.Clear();
            gridSecimler.DataSource = ListSecimUyeler;
            InitData();
        }
        private void CmdTamam_Click(object sender, EventArgs e)
        {
            // Soru carries the result for the caller, since the form closes with Close rather than
            // through DialogResult.
            Soru = System.Windows.Forms.DialogResult.OK;
            this.Close();
        }

        private void CmdIptal_Click(object sender, EventArgs e)
        {
            // Cancelling empties the selection list so a caller reading it after close finds no
            // members.
            ListSecimUyeler.Clear();
            Soru = System.Windows.Forms.DialogResult.Cancel;
            this.Close();
        }

        private void CmdAlanEkleCikar_Click(object sender, EventArgs e)
        {
            // Opens the grid's column chooser, then sets its title, height and top position.
            gridView1.ColumnsCustomization();
            gridView1.CustomizationForm.Text="Alan Ekle/Çıkarma Formu";
            gridView1.CustomizationForm.Height = 700;
            gridView1.CustomizationForm.Top = 40;
        }

        private void CmdGridFiltre_Click(object sender, EventArgs e)
        {
            gridView1.OptionsView.ShowAutoFilterRow = true;
        }

     

        /// <summary>
        /// Reuses the button handler; the sender and event arguments are placeholders it does not
        /// read.
        /// </summary>
        private void MenuTumunuSec_ItemClick(object sender, DevExpress.XtraBars.ItemClickEventArgs e)
        {
            CmdTumunuSec_Click(new object(), new EventArgs());
        }

        private void MenuSecimleriKaldir_ItemClick(object sender, DevExpress.XtraBars.ItemClickEventArgs e)
        {
            CmdSecimleriKaldir_Click(new object(), new EventArgs());
        }

        private void gridView1_MouseDown(object sender, MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Right)
            {
                // The screen cursor position is kept in curX and curY and used as the popup's
                // location.
                curX = Cursor.Position.X;
                curY = Cursor.Position.Y;
                SagMenu.ShowPopup(new Point(curX, curY));
            }
        }

        private void Firmalar_CloseUp(object sender, DevExpress.XtraEditors.Controls.CloseUpEventArgs e)
        {
            // When companies were picked, their names are joined with a trailing separator, so
            // picking two named A and B gives "A;B;".
            if (objUyeFiltreFirmalar != null && objUyeFiltreFirmalar.ItemsSeciliFirmalar.Count > 0)
            {
                List<M_FirmaKart> SecimFirmalar = objUyeFiltreFirmalar.ItemsSeciliFirmalar.ToList();
                string MetinDeger = string.Empty;
                foreach (M_FirmaKart objFirma in SecimFirmalar) MetinDeger += objFirma.FirmaAd + ";";
                e.Value = MetinDeger;
            }
            else
            {
                // With nothing picked, the text is cleared only if a selection was made in this
                // popup session, and the flag is reset for the next one.
                if (objUyeFiltreFirmalar.SecimYapildimi)
                {
                    e.Value = string.Empty;
                    objUyeFiltreFirmalar.SecimYapildimi = false;
                }
            }
        }

        private void Firmalar_Popup(object sender, EventArgs e)
        {
            // The picker control is built and loaded once, on the first popup, and then reused.
            if (objUyeFiltreFirmalar == null)
            {
                objUyeFiltreFirmalar = new ctlUyeFiltreFirmalar();
                objUyeFiltreFirmalar.InitData();
                objUyeFiltreFirmalar.Parent = popupContainerFirmalar;
                objUyeFiltreFirmalar.Dock = DockStyle.Fill;
            }
            objUyeFiltreFirmalar.txtArama.AllowFocused = true;
            // Text without ";" is treated as a search term and passed to the picker, while a
            // joined multi-company value clears the search box.
            if (Firmalar.Text.IndexOf(";") == -1)
            {
                objUyeFiltreFirmalar.BatItemArama.EditValue = Firmalar.Text;
                objUyeFiltreFirmalar.SetArabul(Firmalar.Text);
            }
            else objUyeFiltreFirmalar.BatItemArama.EditValue = null;
        }

        private void cbBorcDurumu_SelectedValueChanged(object sender, EventArgs e)
        {
            // IsModified limits the update to changes made in the editor.
            if (cbBorcDurumu.IsModified) SetBorcDurumu();
        }
        private void SetBorcDurumu()
        {
            // Index 0 shows both balance bounds; other entries choose by the value's text.
            if (cbBorcDurumu.SelectedIndex == 0)
            {
                BasUBakiye.Visible = true;
                BitUBakiye.Visible = true;
            }
            else
            {
                if (cbBorcDurumu.EditValue != null)
                {
                    switch (cbBorcDurumu.EditValue.ToString())
                    {
                        // These conditions need no amount, so both bound editors are hidden.
                        case "BorcuOlan":
                        case "BorcuOlmayan":                       
                        case "AlacakliOlanlar":
                            BasUBakiye.Visible = false;
                            BitUBakiye.Visible = false;
                            break;
                        // Single comparisons need only the lower bound editor.
                        case "Esittir":                       
                        case "BuyukEsit":
                        case "KucukEsit":
                        case "Buyuktur":
                        case "Kucuktur":
                            BasUBakiye.Visible = true;
                            BitUBakiye.Visible = false;
                            break;
                        case "Arasinda":
                            BasUBakiye.Visible = true;
                            BitUBakiye.Visible = true;
                            break;
                    }
                }
            }
        }

        private void Firma_ButtonClick(object sender, DevExpress.XtraEditors.Controls.ButtonPressedEventArgs e)
        {

            // The array of group-by lists is created lazily with SecimGrupByDiziBoyut slots,
            // shared by all editors using this handler.
            if (SecimGrupBy == null) SecimGrupBy = new List<M_Secim>[SecimGrupByDiziBoyut];
            ButtonEdit FirmaData = (ButtonEdit)sender;
            // An empty ToolTip means this editor has no slot yet. It claims the first free one and
            // stores the index in its ToolTip, so the first editor clicked gets "0" and the next
            // "1".
            if (FirmaData.ToolTip == string.Empty)
            {
                for (int i = 0; i < SecimGrupBy.Length; i++)
                {
                    if (SecimGrupBy[i] == null)
                    {
                        SecimGrupBy[i] = new List<M_Secim>();
                        FirmaData.ToolTip = i.ToString();
                        // The slot is filled with the distinct values of the column named after
                        // the editor.
                        SecimGrupBy[i] = GetFirmaGrupByAll(FirmaData.Name);
                        break;
                    }
                }
            }
            FrmSecim_GrupBy objForm = new FrmSecim_GrupBy();
            if (FirmaData.ToolTip != null) objForm.GetGrupBy = SecimGrupBy[Convert.ToInt32(FirmaData.ToolTip)];
            objForm.ShowDialog();
            // The dialog's joined selection becomes the editor text, and its edited list is stored
            // back into the editor's slot.
            FirmaData.Text = objForm.GetSelectIn;
            if (FirmaData.ToolTip != null) SecimGrupBy[Convert.ToInt32(FirmaData.ToolTip)] = objForm.GetGrupBy;
        }
        public List<M_Secim> GetFirmaGrupByAll(string AlanAd)
        {
            // {0} is the column name used for select, group and order, and {1} is the DernekID
            // list. The query yields the distinct non-null values of that column in sorted order.
            string sqlFirma = @"SELECT {0} AS Deger FROM M_FirmaKart WHERE KartTipi=1 And  IsDeleted=0 And   (DernekID IN ({1})) GROUP BY {0} HAVING      (NOT ({0} IS NULL)) ORDER BY {0}";
            sqlFirma = string.Format(sqlFirma, AlanAd, 1);
            List<M_Secim> Liste = new List<M_Secim>();
            DataTable tbl = DBFunctions.GetDataTable(sqlFirma);
            DataRow[] rows = tbl.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in rows)
            {
                M_Secim objSecim = new M_Secim();
                objSecim.AlanAd = row["Deger"].ToString();
                Liste.Add(objSecim);
            }
            return Liste;
        }

        private void CmdSektorSec_Click(object sender, EventArgs e)
        {
            FrmSecim_FirmaSektorArama objForm = new FrmSecim_FirmaSektorArama();
            objForm.SektorKodlar = SektorKodlar;
            // Anything but OK leaves the current sector codes and tree unchanged.
            if (objForm.ShowDialog() != DialogResult.OK) return;
            SektorKodlar = objForm.SektorKodlar;
            InitSektorler(objForm.SektorKodlar);
        }
        public void InitSektorler(string SektorKodlar)
        {
            // Empty or blank codes leave the tree's current data in place.
            if (!string.IsNullOrWhiteSpace(SektorKodlar))
            {
                FirmaKartBLL.GetFirmaSektorler();
                FirmaKartBLL FirmaBLL = new FirmaKartBLL();
                List<P_FirmaSektorler> GetViewList = FirmaBLL.GetFirmaBySektorId(SektorKodlar);
                TreeSecimler.DataSource = GetViewList;
                TreeSecimler.ExpandAll();
            }
        }
        private void CmdKategoriSecim_Click(object sender, EventArgs e)
        {
            // The list box and group codes are passed through static members before the form is
            // built or reused.
            FrmSecim_Kategoriler.ListBox = listBoxGrupSecim; FrmSecim_Kategoriler.DiziGrupKod = DiziGrupKod;
            // The category form is created once and kept in oformKategori for later clicks.
            if (oformKategori == null) oformKategori = new FrmSecim_Kategoriler("UYE_KART");
            oformKategori.IslemTip = "ARAMA";
            // The button's client position is offset and turned into screen coordinates so the
            // dialog opens beside the button.
            oformKategori.Location = PointToScreen(new Point(CmdKategoriSecim.Location.X + CmdKategoriSecim.Height + 5, CmdKategoriSecim.Location.Y + CmdKategoriSecim.Height));
            oformKategori.ShowDialog();
        }
    }
}
