/*
 * Shows a checkable tree of group rows read from P_TreeGrup for one TabloAd value and one or more
 * DernekID values, and collects the ticked codes into a semicolon-joined string. GrupListele loads
 * the rows and rebuilds the tree. AfterCheck keeps the static DiziGrupKod list, and in ARAMA mode
 * also the static ListBox, in step with each tick. loadChecked re-applies ticks from that list
 * after every rebuild, and in ATAMA mode Load first seeds the list from GrupKod. CmdTamam_Click
 * joins the list into Kategori and sets Soru to OK.
 */
using System;
using System.Collections;
using System.Data;
using DevExpress.XtraEditors.Controls;
using System.Windows.Forms;
using System.Data.SqlClient;
using DevExpress.Utils;
using DevExpress.XtraEditors;

namespace UysFiltreLib.Forms
{
    /// <summary>
    /// Çok seçimli Kategori, Gruplama, Cinsiyet, TC Kimlik, Birlik/Grup Filtreleme formu
    /// </summary>
    public partial class FrmSecim_Kategoriler : Form
    {
        #region Variables
        /// <summary>
        /// Search text for the GrupAd prefix match. It stays null until a search runs, and null
        /// still takes the filtered query branch in GrupListele.
        /// </summary>
        private string _Kriter = null;
        private string strTip = string.Empty;
        /// <summary>
        /// Shared by every instance and used only in ARAMA mode, so it must be assigned before
        /// nodes are ticked in that mode.
        /// </summary>
        public static ImageListBoxControl ListBox;
        /// <summary>
        /// Comma-separated DernekID values. The constructor's first load always uses this initial
        /// "1", because callers can change it only after construction.
        /// </summary>
        public string DerneklerInKategori = "1";
        public string IslemTip = string.Empty;
        public string Kategori = string.Empty;
        /// <summary>
        /// Stays None unless CmdTamam_Click runs, so callers can tell a confirmed close from any
        /// other close.
        /// </summary>
        public DialogResult Soru = DialogResult.None;
        /// <summary>
        /// Semicolon-separated codes to pre-tick. Only Load reads it, and only in ATAMA mode; each
        /// entry must carry the same "A" prefix that AfterCheck stores.
        /// </summary>
        public string GrupKod = string.Empty;
        /// <summary>
        /// Static, so ticks are shared across form instances. Load creates it only in ATAMA mode;
        /// in other modes it must already exist before any node is ticked or OK is clicked.
        /// </summary>
        public static ArrayList DiziGrupKod;
        #endregion

        #region Constructor Method
        /// <summary>
        /// Loads the tree right away, before the caller has set IslemTip, GrupKod or Kriter. Ticks
        /// are applied later, in Load.
        /// </summary>
        public FrmSecim_Kategoriler(string KartTip)
        {
            InitializeComponent();

            strTip = KartTip;
            GrupListele("GrupKod", "GrupAd", strTip);
        }
        #endregion

        #region Properties
        public string Kriter
        {
            get { return _Kriter; }
            set { _Kriter = value; }
        }
        #endregion

        /// <summary>
        /// Queries the rows, then grows the tree from the top down. Roots are codes of length 3,
        /// and each deeper level, down to length 19, is a row whose code is 4 characters longer and
        /// starts with its parent's code. A search match therefore shows only if all of its
        /// ancestors also matched.
        /// </summary>
        public void GrupListele(string GrupKod, string GrupAd, string TabloAd)
        {
            using (var wait = new WaitDialogForm("Lütfen Bekleyin", "Yükleniyor"))
            {
                try
                {
                    using (SqlConnection conn = new SqlConnection(Variables.ConnectionString))
                    {
                        string SqlCumle = string.Empty;

                        // Builds one parameter per id, so "1, 4" gives "@DernekID0,@DernekID1".
                        // Each value is trimmed when it is bound below.
                        string[] DernekIdler = DerneklerInKategori.Split(',');
                        string DernekParametreler = string.Empty;
                        for (int d = 0; d < DernekIdler.Length; d++)
                            DernekParametreler += (d > 0 ? "," : string.Empty) + "@DernekID" + d;

                        // A null Kriter is not equal to the empty string, so the first load also
                        // takes this branch. null + "%" binds as "%", which leaves out only rows
                        // whose GrupAd is null.
                        if (Kriter != string.Empty)
                            SqlCumle = "Select * From P_TreeGrup Where DernekID in(" + DernekParametreler + ") And TabloAd=@TabloAd And GrupAd like @Kriter Order By SiraId";
                        else
                            SqlCumle = "Select * From P_TreeGrup Where DernekID in(" + DernekParametreler + ") And TabloAd=@TabloAd Order By SiraId";

                        using (var adptMulti = new SqlDataAdapter(SqlCumle, conn))
                        {
                            for (int d = 0; d < DernekIdler.Length; d++)
                                adptMulti.SelectCommand.Parameters.AddWithValue("@DernekID" + d, DernekIdler[d].Trim());
                            adptMulti.SelectCommand.Parameters.AddWithValue("@TabloAd", TabloAd ?? string.Empty);
                            if (Kriter != string.Empty)
                                adptMulti.SelectCommand.Parameters.AddWithValue("@Kriter", Kriter + "%");

                            DataTable dtMulti = new DataTable();
                            adptMulti.Fill(dtMulti);
                            dtMulti.DefaultView.Sort = "SiraId";
                            TreeKategoriler.Nodes.Clear();

                            // Roots are the rows of the listed associations whose code has 3
                            // characters, taken in SiraId order.
                            DataRow[] drTree2Row0 = dtMulti.Select("DernekID in(" + DerneklerInKategori + ") And len(" + GrupKod + ")=3", "SiraId", DataViewRowState.CurrentRows);
                            foreach (DataRow a in drTree2Row0)
                            {
                                // The key is DernekID followed by the code, so the same code under
                                // two associations gives two distinct nodes. For DernekID 1 and
                                // code 001, the key is "1001" and the Tag is "1|001"; AfterCheck
                                // and loadChecked split that Tag at the bar.
                                TreeKategoriler.Nodes.Add(a["DernekID"].ToString() + a[GrupKod].ToString(), a[GrupAd].ToString(), 0).Tag = a["DernekID"].ToString() + "|" + a[GrupKod].ToString();

                                DataRow[] drTree2Row = dtMulti.Select("DernekID in(" + a["DernekID"].ToString() + ") And " + GrupKod + " like '" + a[GrupKod].ToString() + "%' And len(" + GrupKod + ")=7", "SiraId", DataViewRowState.CurrentRows);
                                foreach (DataRow a1 in drTree2Row)
                                {
                                    // Each child is found through its parents' keys by name, so
                                    // every level depends on the key format set one level up.
                                    TreeKategoriler.Nodes[a["DernekID"].ToString() + a[GrupKod].ToString()].Nodes.Add(a["DernekID"].ToString() + a1[GrupKod].ToString(), a1[GrupAd].ToString(), 0).Tag =
                                        a["DernekID"].ToString() + "|" + a1[GrupKod].ToString();

                                    DataRow[] drTree4Row = dtMulti.Select("DernekID in(" + a["DernekID"].ToString() + ") And " + GrupKod + " like '" + a1[GrupKod].ToString() + "%' And len(" + GrupKod + ")=11", "SiraId", DataViewRowState.CurrentRows);
                                    foreach (DataRow a2 in drTree4Row)
                                    {
                                        TreeKategoriler.Nodes[a["DernekID"].ToString() + a[GrupKod].ToString()].Nodes[a["DernekID"].ToString() + a1[GrupKod].ToString()].Nodes.Add(a["DernekID"].ToString() + a2[GrupKod].ToString(), a2[GrupAd].ToString(), 0).Tag =
                                            a["DernekID"].ToString() + "|" + a2[GrupKod].ToString();

                                        DataRow[] drTree6Row = dtMulti.Select("DernekID in(" + a["DernekID"].ToString() + ") And " + GrupKod + " like '" + a2[GrupKod].ToString() + "%' And len(" + GrupKod + ")=15", "SiraId", DataViewRowState.CurrentRows);
                                        foreach (DataRow a3 in drTree6Row)
                                        {
                                            TreeKategoriler.Nodes[a["DernekID"].ToString() + a[GrupKod].ToString()].Nodes[a["DernekID"].ToString() + a1[GrupKod].ToString()].Nodes[a["DernekID"].ToString() + a2[GrupKod].ToString()].Nodes.Add(a["DernekID"].ToString() + a3[GrupKod].ToString(), a3[GrupAd].ToString(), 0).Tag =
                                                a["DernekID"].ToString() + "|" + a3[GrupKod].ToString();

                                            DataRow[] drTree8Row = dtMulti.Select("DernekID in(" + a["DernekID"].ToString() + ") And " + GrupKod + " like '" + a3[GrupKod].ToString() + "%' And len( " + GrupKod + ")=19", "SiraId", DataViewRowState.CurrentRows);
                                            // This is the fifth and deepest level; rows with
                                            // longer codes are never shown.
                                            foreach (DataRow a4 in drTree8Row)
                                                TreeKategoriler.Nodes[a["DernekID"].ToString() + a[GrupKod].ToString()].Nodes[a["DernekID"].ToString() + a1[GrupKod].ToString()].Nodes[a["DernekID"].ToString() + a2[GrupKod].ToString()].Nodes[a["DernekID"].ToString() + a3[GrupKod].ToString()].Nodes.Add(a["DernekID"].ToString() + a4[GrupKod].ToString(), a4[GrupAd].ToString(), 0).Tag =
                                                    a["DernekID"].ToString() + "|" + a4[GrupKod].ToString();
                                        }
                                    }
                                }
                            }
                            dtMulti.DefaultView.Sort = "SiraId";
                        }
                    }
                }
                catch (Exception ex) { MessageBox.Show(ex.Message, "Hata"); }
                finally
                {
                    // The wait dialog closes even after a failure. The failure's message is shown
                    // in a box instead of being thrown.
                    wait.Dispose();
                }
            }
        }

        #region Form Events

        private void CmdTamam_Click(object sender, EventArgs e)
        {
            // Adds a closing ";" when there is any content, so ["A001","A002"] gives "A001;A002;".
            // An empty list stays an empty string.
            string strGrupKod = Fc_GrupKodAc();

            if (strGrupKod.Trim().Length > 0 && strGrupKod.Substring(strGrupKod.Length - 1, 1) != ";")
                strGrupKod = strGrupKod + ";";

            Kategori = strGrupKod;
            Soru = DialogResult.OK;
            Close();
        }

        private string Fc_GrupKodAc()
        {
            string strKodlar = string.Empty;

            // Puts ";" before each item and then drops the first character, so ["x","y"] builds
            // ";x;y" and returns "x;y".
            foreach (string Eleman in DiziGrupKod)
                strKodlar = strKodlar + ";" + Eleman;

            if (strKodlar.Trim().Length == 0)
                return strKodlar;
            else
                return strKodlar.Substring(1, strKodlar.Length - 1);
        }

        /// <summary>
        /// This also fires when loadChecked sets Checked in code; Contains keeps a tick restored
        /// that way from adding its code a second time.
        /// </summary>
        private void objTreeGrpKod1_AfterCheck(object sender, TreeViewEventArgs e)
        {
            // The code is the text after the first bar of the Tag, so "1|001" gives "001". The
            // DernekID part is dropped, which means equal codes in different associations share
            // one list entry.
            int Index2 = e.Node.Tag.ToString().IndexOf("|");
            string GrupKOD = e.Node.Tag.ToString().Substring(Index2 + 1, e.Node.Tag.ToString().Length - Index2 - 1);

            // In ARAMA mode, codes are stored bare and the shared ListBox mirrors the node text.
            // Any other mode stores them with an "A" prefix. In both, Contains keeps duplicates out.
            if (IslemTip == "ARAMA")
            {
                // Only this node is recorded; its parent and child nodes keep their own state.
                if (e.Node.Checked)
                {
                    if (!DiziGrupKod.Contains(GrupKOD))
                    {
                        ListBox.Items.Add(e.Node.Text, 0);
                        DiziGrupKod.Add(GrupKOD);
                    }
                }
                else
                {
                    // LisIdexBul returns -1 when no item has this text. RemoveAt then throws, the
                    // empty catch ignores it, and the code is still removed from the list.
                    try { ListBox.Items.RemoveAt(LisIdexBul(e.Node.Text)); }
                    catch { }
                    DiziGrupKod.Remove(GrupKOD);
                }
            }
            else
            {
                if (e.Node.Checked)
                {
                    if (!DiziGrupKod.Contains("A" + GrupKOD))
                        DiziGrupKod.Add("A" + GrupKOD);
                }
                else
                    DiziGrupKod.Remove("A" + GrupKOD);
            }
        }

        /// <summary>
        /// Linear search by display text; when texts repeat, the first match wins.
        /// </summary>
        private int LisIdexBul(string Deger)
        {
            for (int i = 0; i < ListBox.ItemCount; i++)
            {
                if (ListBox.Items[i].ToString() == Deger)
                    return i;
            }
            return -1;
        }

        private void FrmFlt_CokluGrup_Load(object sender, EventArgs e)
        {
            // Only ATAMA rebuilds the shared list; other modes keep whatever DiziGrupKod already
            // holds.
            if (IslemTip == "ATAMA")
            {
                if ((DiziGrupKod != null)) { DiziGrupKod = null; }

                DiziGrupKod = new ArrayList();
                if (GrupKod != string.Empty)
                {
                    // Empty pieces, such as the one after a trailing ";", are skipped, so
                    // "A001;A002;" yields two entries.
                    string[] GrpKodlar = GrupKod.Split(Convert.ToChar(";"));
                    foreach (string Eleman in GrpKodlar)
                        if (Eleman.Length > 0)
                            DiziGrupKod.Add(Eleman);

                    loadChecked(TreeKategoriler.Nodes, DiziGrupKod);
                }
            }
        }

        /// <summary>
        /// Walks every node depth-first and sets each box from DiziGrupKod alone, so any tick whose
        /// code is not in the list is cleared.
        /// </summary>
        private void loadChecked(TreeNodeCollection tNodeList, ArrayList checkedItems)
        {
            foreach (TreeNode tNode in tNodeList)
            {
                int Index = tNode.Tag.ToString().IndexOf("|");
                string GrupKOD = tNode.Tag.ToString().Substring(Index + 1, tNode.Tag.ToString().Length - Index - 1);
                // ARAMA keeps bare codes, so the "A" prefix is added only in the other modes.
                string AGrupKod = (IslemTip == "ARAMA" ? string.Empty : "A") + GrupKOD;

                if (DiziGrupKod.Contains(AGrupKod))
                    tNode.Checked = true;
                else
                    tNode.Checked = false;

                loadChecked(tNode.Nodes, checkedItems);
            }
        }

        private void KrArama_KeyDown(object sender, KeyEventArgs e)
        {
            // Enter runs the same search as the edit's button.
            if (e.KeyCode == Keys.Enter)
                InitArama();
        }

        private void InitArama()
        {
            // The rebuild clears all nodes, so ticks are reapplied from DiziGrupKod afterwards. An
            // empty box sets Kriter to "" and loads every row without the name filter.
            Kriter = KrArama.Text;
            GrupListele("GrupKod", "GrupAd", strTip);
            loadChecked(TreeKategoriler.Nodes, DiziGrupKod);
        }

        private void KrArama_ButtonClick(object sender, ButtonPressedEventArgs e)
        {
            InitArama();
        }

        #endregion


    }
}
