/*
 * Builds DevExpress filter criteria from this form's editors and handles its grid, button and
 * toolbar events. GetNumaraKriterOp and GetBorcDurumuOp each return a GroupOperator, or null when
 * their inputs add nothing. They cover a start/end pair on a named column and balance conditions
 * on UBakiye. SetFiltreTemizle resets the tab-page editors and the form-level selection state, and
 * the toolbar handlers pair it with setting xpoServer to null and calling InitData. Group-by
 * buttons keep value lists in the SecimGrupBy array, found through an index stored in each
 * button's ToolTip and loaded from the database by GetSelectAllUyeGrupBy.
 */
using DevExpress.Data.Filtering;
using DevExpress.Xpo;
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Windows.Forms;

namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre : Form
    {
        /// <summary>
        /// Turns a start/end pair of editors into criteria on column DBAlanAd and returns null when
        /// both are empty. The cases are checked in order: a ';' in the start text gives an IN
        /// list, both filled gives an inclusive range, only start gives equality, and only end
        /// gives an upper bound. Example: start "10" and end "20" give DBAlanAd &gt;= 10 and
        /// DBAlanAd &lt;= 20 in one group.
        /// </summary>
        GroupOperator GetNumaraKriterOp(DevExpress.XtraEditors.ButtonEdit objBasNo, DevExpress.XtraEditors.TextEdit objBitNo, string DBAlanAd)
        {
            GroupOperator OpGroupObjKriter = null;

            if (objBasNo.Text.Length > 0 || objBitNo.Text.Length > 0 || objBasNo.Text.Length > 0)
            {

                // When a ';' is present the end editor is ignored. The start text is split and
                // every piece becomes a string operand, including an empty piece from a trailing
                // ';'. Example: "3;7;9" gives DBAlanAd IN ('3','7','9').
                if (!(objBasNo.Text.IndexOf(";") == -1))
                {
                    InOperator OpInNos = new InOperator(DBAlanAd);
                    foreach (string Nos in objBasNo.Text.Split(';'))
                    {
                        OpInNos.Operands.Add(new OperandValue(Nos));
                    }
                    if (OpGroupObjKriter == null)
                        OpGroupObjKriter = new GroupOperator();

                    OpGroupObjKriter.Operands.Add(OpInNos);
                }
                else if (objBasNo.Text.Length > 0 & objBitNo.Text.Length > 0)
                {

                    if (OpGroupObjKriter == null)
                        OpGroupObjKriter = new GroupOperator();

                    // Range bounds come from EditValue rather than Text, so they keep the editor's
                    // own value type, and both bounds are added to the same group.
                    OpGroupObjKriter.Operands.Add(new BinaryOperator(DBAlanAd, objBasNo.EditValue, BinaryOperatorType.GreaterOrEqual));
                    OpGroupObjKriter.Operands.Add(new BinaryOperator(DBAlanAd, objBitNo.EditValue, BinaryOperatorType.LessOrEqual));
                }
                else if (objBasNo.Text.Length > 0)
                {
                    if (OpGroupObjKriter == null)
                        OpGroupObjKriter = new GroupOperator();

                    OpGroupObjKriter.Operands.Add(new BinaryOperator(DBAlanAd, objBasNo.EditValue, BinaryOperatorType.Equal));
                }
                else if (objBitNo.Text.Length > 0)
                {
                    if (OpGroupObjKriter == null)
                        OpGroupObjKriter = new GroupOperator();

                    // With only an end value, every value up to and including it matches, with no
                    // lower bound.
                    OpGroupObjKriter.Operands.Add(new BinaryOperator(DBAlanAd, objBitNo.EditValue, BinaryOperatorType.LessOrEqual));
                }

            }
            return OpGroupObjKriter;
        }



        /// <summary>
        /// Builds balance criteria on the UBakiye column from cbBorcDurumu and the
        /// BasUBakiye/BitUBakiye editors, and returns null when nothing applies. Two separate
        /// stages feed one group: the bounds stage when the first item is selected, then the switch
        /// on the combo's EditValue string.
        /// </summary>
        GroupOperator GetBorcDurumuOp()
        {
            GroupOperator OpGroupObjKriter = null;


            // At index 0 a bound counts only when TryParse.GetDouble of its text is greater than
            // zero, so a zero or negative bound is treated as not entered. Example: start "0" and
            // end "500" add only UBakiye <= 500.
            if (cbBorcDurumu.SelectedIndex == 0)
            {
                if (TryParse.GetDouble(BasUBakiye.Text) > 0 & TryParse.GetDouble(BitUBakiye.Text) > 0)
                {
                    if (OpGroupObjKriter == null)
                        OpGroupObjKriter = new GroupOperator();

                    OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.GreaterOrEqual));
                    OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BitUBakiye.EditValue, BinaryOperatorType.LessOrEqual));
                }
                else if (TryParse.GetDouble(BasUBakiye.Text) > 0)
                {
                    if (OpGroupObjKriter == null)
                        OpGroupObjKriter = new GroupOperator();

                    OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.GreaterOrEqual));
                }
                else if (TryParse.GetDouble(BitUBakiye.Text) > 0)
                {
                    if (OpGroupObjKriter == null)
                        OpGroupObjKriter = new GroupOperator();

                    OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BitUBakiye.EditValue, BinaryOperatorType.LessOrEqual));
                }
            }
            // This runs even after the index-0 block, so if the first item's value also matches a
            // case below, both sets of conditions end up in the group.
            if (cbBorcDurumu.EditValue != null)
            {
                // Values not listed here add nothing. The first three cases compare with zero and
                // ignore the editors, the single comparisons use BasUBakiye only, and Arasinda
                // uses both editors as an inclusive range.
                switch (cbBorcDurumu.EditValue.ToString())
                {
                    case "BorcuOlan":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", 0, BinaryOperatorType.Greater));
                        break;
                    case "BorcuOlmayan":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", 0, BinaryOperatorType.LessOrEqual));
                        break;
                    case "AlacakliOlanlar":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", 0, BinaryOperatorType.Less));
                        break;
                    case "Esittir":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.Equal));
                        break;
                    case "BuyukEsit":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.GreaterOrEqual));
                        break;
                    case "KucukEsit":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.LessOrEqual));
                        break;
                    case "Buyuktur":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.Greater));
                        break;
                    case "Kucuktur":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.Less));
                        break;
                    case "Arasinda":
                        if (OpGroupObjKriter == null)
                            OpGroupObjKriter = new GroupOperator();

                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BasUBakiye.EditValue, BinaryOperatorType.GreaterOrEqual));
                        OpGroupObjKriter.Operands.Add(new BinaryOperator("UBakiye", BitUBakiye.EditValue, BinaryOperatorType.LessOrEqual));
                        break;
                }
            }
            return OpGroupObjKriter;
        }

        /// <summary>
        /// Resets the filter inputs. For each XtraTabPage directly under TabCtl, its direct child
        /// editors are cleared by exact runtime type name. Subclasses of these types and controls
        /// nested in other containers are left as they are. After that, form-level selection state
        /// is reset.
        /// </summary>
        public void SetFiltreTemizle()
        {

            foreach (var ctrl in TabCtl.Controls)
            {
                if (ctrl.GetType().ToString() == "DevExpress.XtraTab.XtraTabPage")
                {
                    var tb = (DevExpress.XtraTab.XtraTabPage)ctrl;
                    if (tb != null)
                        foreach (Control x in tb.Controls)
                        {
                            // Because exact type names are compared, each control matches at most
                            // one of these branches, even where one editor type derives from
                            // another.
                            if (x.GetType().ToString() == "DevExpress.XtraEditors.DateEdit")
                            {
                                DevExpress.XtraEditors.DateEdit ctrl1;
                                ctrl1 = (DevExpress.XtraEditors.DateEdit)x;
                                ctrl1.Text = string.Empty;
                            }

                            if (x.GetType().ToString() == "DevExpress.XtraEditors.ButtonEdit")
                            {
                                DevExpress.XtraEditors.ButtonEdit ctrl1;
                                ctrl1 = (DevExpress.XtraEditors.ButtonEdit)x;
                                ctrl1.Text = string.Empty;
                            }
                            if (x.GetType().ToString() == "DevExpress.XtraEditors.CheckedComboBoxEdit")
                            {
                                DevExpress.XtraEditors.CheckedComboBoxEdit ctrl1;
                                ctrl1 = (DevExpress.XtraEditors.CheckedComboBoxEdit)x;
                                // A checked combo is reset by unchecking every item rather than by
                                // clearing its text.
                                for (var i = 0; i < ctrl1.Properties.Items.Count; i++)
                                    ctrl1.Properties.Items[i].CheckState = CheckState.Unchecked;
                            }
                            if (x.GetType().ToString() == "DevExpress.XtraEditors.TextEdit")
                            {
                                DevExpress.XtraEditors.TextEdit ctrl1;
                                ctrl1 = (DevExpress.XtraEditors.TextEdit)x;
                                ctrl1.Text = string.Empty;
                            }

                            if (x.GetType().ToString() == "DevExpress.XtraEditors.PopupContainerEdit")
                            {
                                DevExpress.XtraEditors.PopupContainerEdit ctrl1;
                                ctrl1 = (DevExpress.XtraEditors.PopupContainerEdit)x;
                                ctrl1.Text = string.Empty;
                            }

                            if (x.GetType().ToString() == "DevExpress.XtraEditors.ComboBoxEdit")
                            {
                                DevExpress.XtraEditors.ComboBoxEdit ctrl1;
                                ctrl1 = (DevExpress.XtraEditors.ComboBoxEdit)x;
                                ctrl1.Text = string.Empty;
                            }
                        }
                }
            }
            TreeSecimler.DataSource = null;
            SektorKodlar = string.Empty;
            // Index 0 puts GetBorcDurumuOp back into its mode of filtering by the two bounds.
            cbBorcDurumu.SelectedIndex = 0;
            oformKategori = null;
            DiziGrupKod.Clear();
            listBoxGrupSecim.Items.Clear();
        }

        void Enter_KeyDown(object sender, KeyEventArgs e)
        {
        }
        /// <summary>
        /// Opens the group-by picker for the clicked button. The button's ToolTip holds its slot
        /// index into SecimGrupBy, and an empty ToolTip means it has no slot yet, so the first null
        /// slot is claimed and loaded. Example: the first two buttons clicked get "0" and "1". When
        /// every slot is taken, the ToolTip stays empty, the dialog opens without a list, and its
        /// result is not stored.
        /// </summary>
        private void SecimGrupBy_ButtonClick(object sender, DevExpress.XtraEditors.Controls.ButtonPressedEventArgs e)
        {
            // The array is created on the first click with SecimGrupByDiziBoyut slots, all null.
            if (this.SecimGrupBy == null) this.SecimGrupBy = new List<M_Secim>[SecimGrupByDiziBoyut];
            DevExpress.XtraEditors.ButtonEdit objSender = (DevExpress.XtraEditors.ButtonEdit)sender;
            if (objSender.ToolTip == string.Empty)
            {
                for (int i = 0; i < this.SecimGrupBy.Length; i++)
                {
                    if (this.SecimGrupBy[i] == null)
                    {
                        this.SecimGrupBy[i] = new List<M_Secim>();
                        objSender.ToolTip = i.ToString();
                        // The button's control Name is used as both the Tip value and the column
                        // name, with DernekId fixed at 1.
                        this.SecimGrupBy[i] = this.GetSelectAllUyeGrupBy(objSender.Name, 1);
                        break;
                    }
                }
            }

            FrmSecim_GrupBy oformCek = new FrmSecim_GrupBy();
            if (!string.IsNullOrWhiteSpace(objSender.ToolTip)) oformCek.GetGrupBy = this.SecimGrupBy[Convert.ToInt32(objSender.ToolTip)];
            oformCek.ShowDialog();
            // The button shows the dialog's GetSelectIn text. The slot is then replaced with the
            // dialog's list, so the next opening starts from the edited choices.
            objSender.Text = oformCek.GetSelectIn;
            if (!string.IsNullOrWhiteSpace(objSender.ToolTip)) this.SecimGrupBy[Convert.ToInt32(objSender.ToolTip)] = oformCek.GetGrupBy;
        }

        /// <summary>
        /// Returns the values offered for AlanAd: P_AktifDeger values whose Tip equals AlanAd,
        /// united with the non-null values of column AlanAd in M_UyeKart for the given DernekId,
        /// sorted. UNION drops duplicates, and the result column takes the name Deger from the
        /// first SELECT, which ORDER BY and row["Deger"] depend on.
        /// </summary>
        public List<M_Secim> GetSelectAllUyeGrupBy(string AlanAd, int DernekId)
        {
            string FORMAT_UZUNTANIM = @"SELECT  Deger FROM P_AktifDeger GROUP BY Deger, Tip HAVING (Tip = N'{0}') UNION SELECT  {2} FROM M_UyeKart GROUP BY UyeID, {2},DernekID HAVING DernekID in({1}) And (NOT ({2} IS NULL)) ORDER BY Deger";
            string AlanAdGuvenli = AlanAd ?? string.Empty;
            // AlanAd is inserted with two kinds of escaping: as a string literal with single
            // quotes doubled, and as a bracketed identifier with ']' doubled. Example: "Meslek"
            // gives Tip = N'Meslek' and the column [Meslek]; a null AlanAd becomes empty.
            FORMAT_UZUNTANIM = string.Format(FORMAT_UZUNTANIM, AlanAdGuvenli.Replace("'", "''"), DernekId, "[" + AlanAdGuvenli.Replace("]", "]]") + "]");
            List<M_Secim> _objList = new List<M_Secim>();
            DataTable dt = DBFunctions.GetDataTable(FORMAT_UZUNTANIM);
            // An empty filter and sort with CurrentRows return every current row in table order,
            // which keeps the SQL ordering.
            DataRow[] rows = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in rows)
            {
                M_Secim objTemp = new M_Secim();
                // Only AlanAd is set on each new M_Secim, from the row's Deger value as a string.
                objTemp.AlanAd = row["Deger"].ToString();
                _objList.Add(objTemp);
            }
            return _objList;
        }

        private void gridView1_ColumnPositionChanged(object sender, EventArgs e)
        {
            InitColumnVisibleTrue();
        }

        /// <summary>
        /// Sets xpoServer to null and reloads through InitData; unlike the clear command, the
        /// filter inputs are kept.
        /// </summary>
        private void CmdYinele_ItemClick(object sender, DevExpress.XtraBars.ItemClickEventArgs e)
        {
            this.xpoServer = null;
            InitData();
        }

        /// <summary>
        /// Works like refresh, but first empties the quick search and every filter input through
        /// SetFiltreTemizle before reloading.
        /// </summary>
        private void CmdTemizle_ItemClick(object sender, DevExpress.XtraBars.ItemClickEventArgs e)
        {
            if (HizliArama.EditValue != null) HizliArama.EditValue = null;
            this.xpoServer = null;
            SetFiltreTemizle();
            InitData();
        }

        private void CmdFiltrele_ItemClick(object sender, DevExpress.XtraBars.ItemClickEventArgs e)
        {
            InitData();
        }

        private void FrmFltUyeFiltre_Load(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// Keeps ListSecimUyeler in step with the selection column. e.Value must parse as an
        /// integer: 1 adds the focused row as a new M_UyeKart, and any other value removes every
        /// entry with the focused row's UyeID.
        /// </summary>
        private void gridView1_CellValueChanging(object sender, DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs e)
        {
            int Secim = int.Parse(e.Value.ToString());

            if (Secim == 1)
            {
                // UyeNo falls back to 0 when TryParse.GetDecimal gives null. E-mail and mobile
                // phone are copied only when their cells are non-null.
                M_UyeKart objUye = new M_UyeKart()
                {
                    Isim = (gridView1.GetFocusedRowCellValue("Isim")).ToString(),
                    UyeId = Convert.ToDecimal(gridView1.GetFocusedRowCellValue("UyeID")),
                    UyeNo = TryParse.GetDecimal(gridView1.GetFocusedRowCellValue("UyeNo")) ?? 0
                };

                if (gridView1.GetFocusedRowCellValue("EMailAdres") != null) objUye.EMailAdres = (gridView1.GetFocusedRowCellValue("EMailAdres")).ToString();
                if (gridView1.GetFocusedRowCellValue("CepTelefon") != null) objUye.CepTelefon = (gridView1.GetFocusedRowCellValue("CepTelefon")).ToString();
                
                this.ListSecimUyeler.Add(objUye);

            }
            else
            {
                List<M_UyeKart> SecimdenCikanlar = (from q in this.ListSecimUyeler where q.UyeId == Convert.ToDecimal(gridView1.GetFocusedRowCellValue("UyeID")) select q).ToList<M_UyeKart>();
                foreach (M_UyeKart objUye in SecimdenCikanlar) this.ListSecimUyeler.Remove(objUye);
            }

            // A new copy of the list is bound each time, so gridSecimler gets a new data source
            // object and shows the current contents.
            this.gridSecimler.DataSource = this.ListSecimUyeler.ToList<M_UyeKart>();
        }
    }
}
