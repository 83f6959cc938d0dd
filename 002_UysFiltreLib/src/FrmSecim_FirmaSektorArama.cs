/*
 * Lets the user pick company sectors from a hierarchical tree, with a search box that filters it
 * and a second tree that shows the sectors currently chosen. The caller passes chosen ids in
 * SektorKodlar as a semicolon-separated string. On load the form fills the sector tree, shows the
 * matching selections on the right and ticks the matching nodes. Each tick or untick updates
 * itemsFirmaSektorlers (cascading through descendants first), rebuilds SektorKodlar from that list
 * and reloads the right-hand tree, so the list and the string stay in step after every check.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraTreeList;
using DevExpress.XtraTreeList.Nodes;

namespace UysFiltreLib
{
    public class FrmSecim_FirmaSektorArama : Form
    {
        private DevExpress.XtraTreeList.TreeList TreeSektorler;
        private DevExpress.XtraTreeList.Columns.TreeListColumn colSektorAd;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel1;
        private DevExpress.XtraEditors.ButtonEdit txtArama;
        private System.Windows.Forms.Panel panel1;
        private DevExpress.XtraEditors.SimpleButton CmdTamam;
        private DevExpress.XtraEditors.SimpleButton CmdIptal;
        private System.Windows.Forms.Panel panel2;
        private DevExpress.XtraTreeList.TreeList TreeSecimler;
        private DevExpress.XtraTreeList.Columns.TreeListColumn colSecimSektorveyaUrun;
        private DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit CmdSecimKaldir;
        private System.Windows.Forms.Panel panel3;
        private DevExpress.XtraEditors.SimpleButton CmdDaralt;
        private DevExpress.XtraEditors.SimpleButton CmdExpand;
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Working set of chosen ids, one entry per id; every add first looks the id up, so
        /// duplicates are not stored.
        /// </summary>
        private List<P_FirmaSektorler> itemsFirmaSektorlers = new List<P_FirmaSektorler>();

        /// <summary>
        /// Format is ids each followed by ';', e.g. "4;9;". The trailing ';' gives an empty last
        /// piece on Split, which the integer check skips.
        /// </summary>
        public string SektorKodlar = string.Empty;
        private FirmaKartBLL objFirmaKartBll = new FirmaKartBLL();
        public FrmSecim_FirmaSektorArama()
        {
            InitializeComponent();
        }
        private void InitData()
        {
            // The tree builds its hierarchy from the SektorId and ParentId fields set in
            // InitializeComponent.
            TreeSektorler.DataSource = FirmaKartBLL.GetFirmaSektorler();
            TreeSektorler.CollapseAll();
        }
        private void InitSeciliKategoriler()
        {
            // The right-hand tree is loaded from the string as passed in, before InitTreeCheckeds
            // rebuilds the working list from it.
            SetGridGuncelle();
            InitTreeCheckeds();
        }
        private void InitTreeCheckeds()
        {
            // Clearing first makes the list reflect only the incoming string.
            this.itemsFirmaSektorlers.Clear();
            var items = SektorKodlar.Split(';');
            foreach (var ArananSektorId in items)
            {
                if (TryParse.GetInt(ArananSektorId) != null)
                {
                    // Ids with no node in the current data source are skipped, so they never enter
                    // the list and disappear from SektorKodlar at the next rebuild.
                    var node = TreeSektorler.FindNodeByFieldValue("SektorId", Convert.ToInt32(ArananSektorId));
                    if (node != null)
                    {
                        node.Checked = true;
                        var item = itemsFirmaSektorlers.Where(q => q.SektorId == Convert.ToInt32(ArananSektorId)).FirstOrDefault();
                        if (item == null)
                        {
                            var item2 = new P_FirmaSektorler();
                            item2.SektorId = Convert.ToInt32(ArananSektorId);
                            this.itemsFirmaSektorlers.Add(item2);
                        }
                    }
                }
            }
        }
        private void SetKrArama()
        {
            // Case-insensitive substring match on the sector name. An empty search text matches
            // every row, since Contains with an empty string is true.
            TreeSektorler.DataSource = FirmaKartBLL.FirmaSektorler.Where(
                k => k.SektorAd.ToUpper().Contains(txtArama.Text.ToUpper())).ToList();
            TreeSektorler.CollapseAll();
        }
        private void SetGridGuncelle()
        {
            var items = this.objFirmaKartBll.GetFirmaBySektorId(this.SektorKodlar);

            this.TreeSecimler.DataSource = items;
            TreeSecimler.ExpandAll();
        }
        private void FrmSecim_FirmaSektorler_Load(object sender, EventArgs e)
        {
            InitData();
            InitSeciliKategoriler();
        }

        private void txtArama_ButtonClick(object sender, DevExpress.XtraEditors.Controls.ButtonPressedEventArgs e)
        {
            SetKrArama();
            // A new DataSource loses the check marks, so they are re-applied from SektorKodlar.
            SetTreeCheckeds();
        }

        private void txtArama_TextChanged(object sender, EventArgs e)
        {
            SetKrArama();
            SetTreeCheckeds();
        }
        /// <summary>
        /// Unlike InitTreeCheckeds, only ticks nodes and leaves itemsFirmaSektorlers untouched.
        /// </summary>
        private void SetTreeCheckeds()
        {
            var items = SektorKodlar.Split(';');
            foreach (var k in items)
            {
                if (TryParse.GetInt(k) != null)
                {
                    var node = TreeSektorler.FindNodeByFieldValue("SektorId", Convert.ToInt32(k));
                    if (node != null)
                        node.Checked = true;
                }
            }
        }
        private void TreeSektorler_AfterCheckNode(object sender, NodeEventArgs e)
        {
            // For a node with children, only its descendants are recorded, not the clicked node's
            // own id. A leaf records or removes itself.
            if (e.Node.Nodes.Count > 0)
                SetCheckedChildNodes(e.Node, e.Node.CheckState);
            else
                SetSecimler(e.Node, e.Node.CheckState);

            // Example: a list holding ids 4 and 9 gives "4;9;". The right-hand tree is then
            // reloaded from that string.
            string sb = string.Empty;
            List<P_FirmaSektorler> items = (from q in itemsFirmaSektorlers
                                            select q).ToList();
            foreach (var item in items)
                sb = sb + item.SektorId + ";";
            SektorKodlar = sb;
            SetGridGuncelle();
        }
        private void SetSecimler(TreeListNode Node, System.Windows.Forms.CheckState check)
        {
            // Nodes whose SektorId value does not parse as an integer are ignored in both
            // directions.
            if (TryParse.GetInt(Node.GetValue("SektorId")) != null)
            {
                if (check == System.Windows.Forms.CheckState.Checked)
                {
                    var item = itemsFirmaSektorlers.Where(q => q.SektorId == Convert.ToInt32(Node.GetValue("SektorId"))).FirstOrDefault();
                    if (item == null)
                    {
                        var item2 = new P_FirmaSektorler();
                        item2.SektorId = Convert.ToInt32(Node.GetValue("SektorId"));
                        itemsFirmaSektorlers.Add(item2);
                    }
                }
                else
                {
                    // Unticking removes the single matching entry, if there is one.
                    var item = itemsFirmaSektorlers.Where(q => q.SektorId == Convert.ToInt32(Node.GetValue("SektorId"))).FirstOrDefault();
                    if (item != null)
                        itemsFirmaSektorlers.Remove(item);
                }
            }
        }
        /// <summary>
        /// Depth-first: each child gets the new state and is recorded or removed, then its own
        /// children are visited. Intermediate descendants are therefore recorded as well as leaves.
        /// </summary>
        private void SetCheckedChildNodes(TreeListNode node, System.Windows.Forms.CheckState check)
        {
            for (int i = 0; i < node.Nodes.Count; i++)
            {
                node.Nodes[i].CheckState = check;
                SetSecimler(node.Nodes[i], check);
                SetCheckedChildNodes(node.Nodes[i], check);
            }
        }

        /// <summary>
        /// Confirming writes the selection back into SektorKodlar and sets DialogResult to OK; the
        /// caller reads SektorKodlar after the form closes only then.
        /// </summary>
        private void CmdTamam_Click(object sender, EventArgs e)
        {
            string sb = string.Empty;
            List<P_FirmaSektorler> items = (from q in itemsFirmaSektorlers
                                            select q).ToList();
            foreach (var item in items)
                sb = sb + item.SektorId + ";";
            SektorKodlar = sb;
            DialogResult = DialogResult.OK;
            this.Close();
        }

        /// <summary>
        /// Cancel only closes the form. SektorKodlar has already been updated by each tick, but
        /// with no OK result the caller does not take it.
        /// </summary>
        private void CmdIptal_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// Applies only to the chosen-sectors tree on the right.
        /// </summary>
        private void CmdExpand_Click(object sender, EventArgs e)
        {
            TreeSecimler.ExpandAll();
        }

        private void CmdDaralt_Click(object sender, EventArgs e)
        {
            TreeSecimler.CollapseAll();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Left column (457 px) holds the search box and the checkable sector tree. The right
        /// column holds the expand and collapse buttons, the read-only chosen tree, and the OK and
        /// Cancel buttons. Both trees key on SektorId with ParentId as the parent field.
        /// </summary>
        private void InitializeComponent()
        {
            DevExpress.Utils.SerializableAppearanceObject serializableAppearanceObject1 = new DevExpress.Utils.SerializableAppearanceObject();
            DevExpress.Utils.SerializableAppearanceObject serializableAppearanceObject2 = new DevExpress.Utils.SerializableAppearanceObject();
            this.TreeSektorler = new DevExpress.XtraTreeList.TreeList();
            this.colSektorAd = new DevExpress.XtraTreeList.Columns.TreeListColumn();
            this.tableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            this.txtArama = new DevExpress.XtraEditors.ButtonEdit();
            this.panel1 = new System.Windows.Forms.Panel();
            this.CmdIptal = new DevExpress.XtraEditors.SimpleButton();
            this.CmdTamam = new DevExpress.XtraEditors.SimpleButton();
            this.panel2 = new System.Windows.Forms.Panel();
            this.TreeSecimler = new DevExpress.XtraTreeList.TreeList();
            this.colSecimSektorveyaUrun = new DevExpress.XtraTreeList.Columns.TreeListColumn();
            this.CmdSecimKaldir = new DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit();
            this.panel3 = new System.Windows.Forms.Panel();
            this.CmdDaralt = new DevExpress.XtraEditors.SimpleButton();
            this.CmdExpand = new DevExpress.XtraEditors.SimpleButton();
            ((System.ComponentModel.ISupportInitialize)(this.TreeSektorler)).BeginInit();
            this.tableLayoutPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtArama.Properties)).BeginInit();
            this.panel1.SuspendLayout();
            this.panel2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.TreeSecimler)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.CmdSecimKaldir)).BeginInit();
            this.panel3.SuspendLayout();
            this.SuspendLayout();
            // 
            // TreeSektorler
            // 
            this.TreeSektorler.Columns.AddRange(new DevExpress.XtraTreeList.Columns.TreeListColumn[] {
            this.colSektorAd});
            this.TreeSektorler.Cursor = System.Windows.Forms.Cursors.Hand;
            this.TreeSektorler.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TreeSektorler.KeyFieldName = "SektorId";
            this.TreeSektorler.Location = new System.Drawing.Point(3, 32);
            this.TreeSektorler.Name = "TreeSektorler";
            this.TreeSektorler.OptionsSelection.EnableAppearanceFocusedCell = false;
            this.TreeSektorler.OptionsView.ShowCheckBoxes = true;
            this.TreeSektorler.OptionsView.ShowIndicator = false;
            this.TreeSektorler.ParentFieldName = "ParentId";
            this.TreeSektorler.Size = new System.Drawing.Size(451, 596);
            this.TreeSektorler.TabIndex = 0;
            this.TreeSektorler.AfterCheckNode += new DevExpress.XtraTreeList.NodeEventHandler(this.TreeSektorler_AfterCheckNode);
            // 
            // colSektorAd
            // 
            this.colSektorAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colSektorAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colSektorAd.Caption = "SEKTÖR";
            this.colSektorAd.FieldName = "SektorAd";
            this.colSektorAd.MinWidth = 32;
            this.colSektorAd.Name = "colSektorAd";
            this.colSektorAd.OptionsColumn.AllowEdit = false;
            this.colSektorAd.Visible = true;
            this.colSektorAd.VisibleIndex = 0;
            this.colSektorAd.Width = 126;
            // 
            // tableLayoutPanel1
            // 
            this.tableLayoutPanel1.ColumnCount = 2;
            this.tableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 457F));
            this.tableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel1.Controls.Add(this.txtArama, 0, 0);
            this.tableLayoutPanel1.Controls.Add(this.TreeSektorler, 0, 1);
            this.tableLayoutPanel1.Controls.Add(this.panel1, 1, 2);
            this.tableLayoutPanel1.Controls.Add(this.panel2, 1, 1);
            this.tableLayoutPanel1.Controls.Add(this.panel3, 1, 0);
            this.tableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            this.tableLayoutPanel1.Name = "tableLayoutPanel1";
            this.tableLayoutPanel1.RowCount = 3;
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29F));
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40F));
            this.tableLayoutPanel1.Size = new System.Drawing.Size(1148, 671);
            this.tableLayoutPanel1.TabIndex = 1;
            // 
            // txtArama
            // 
            this.txtArama.Dock = System.Windows.Forms.DockStyle.Fill;
            this.txtArama.Location = new System.Drawing.Point(3, 3);
            this.txtArama.Name = "txtArama";
            this.txtArama.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.txtArama.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 9.25F);
            this.txtArama.Properties.Appearance.Options.UseBackColor = true;
            this.txtArama.Properties.Appearance.Options.UseFont = true;
            this.txtArama.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Ara", -1, true, true, false, DevExpress.XtraEditors.ImageLocation.MiddleCenter, null, new DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), serializableAppearanceObject1, "", null, null, true)});
            this.txtArama.Size = new System.Drawing.Size(451, 20);
            this.txtArama.TabIndex = 2;
            this.txtArama.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.txtArama_ButtonClick);
            this.txtArama.TextChanged += new System.EventHandler(this.txtArama_TextChanged);
            // 
            // panel1
            // 
            this.panel1.Controls.Add(this.CmdIptal);
            this.panel1.Controls.Add(this.CmdTamam);
            this.panel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel1.Location = new System.Drawing.Point(460, 634);
            this.panel1.Name = "panel1";
            this.panel1.Size = new System.Drawing.Size(685, 34);
            this.panel1.TabIndex = 4;
            // 
            // CmdIptal
            // 
            this.CmdIptal.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdIptal.Appearance.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.CmdIptal.Appearance.Options.UseFont = true;
            this.CmdIptal.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdIptal.Location = new System.Drawing.Point(600, 1);
            this.CmdIptal.Margin = new System.Windows.Forms.Padding(0);
            this.CmdIptal.Name = "CmdIptal";
            this.CmdIptal.Size = new System.Drawing.Size(79, 32);
            this.CmdIptal.TabIndex = 49;
            this.CmdIptal.Text = "İptal";
            this.CmdIptal.Click += new System.EventHandler(this.CmdIptal_Click);
            // 
            // CmdTamam
            // 
            this.CmdTamam.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdTamam.Appearance.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.CmdTamam.Appearance.Options.UseFont = true;
            this.CmdTamam.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdTamam.Location = new System.Drawing.Point(517, 1);
            this.CmdTamam.Margin = new System.Windows.Forms.Padding(0);
            this.CmdTamam.Name = "CmdTamam";
            this.CmdTamam.Size = new System.Drawing.Size(79, 32);
            this.CmdTamam.TabIndex = 48;
            this.CmdTamam.Text = "Tamam";
            this.CmdTamam.Click += new System.EventHandler(this.CmdTamam_Click);
            // 
            // panel2
            // 
            this.panel2.Controls.Add(this.TreeSecimler);
            this.panel2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel2.Location = new System.Drawing.Point(460, 32);
            this.panel2.Name = "panel2";
            this.panel2.Size = new System.Drawing.Size(685, 596);
            this.panel2.TabIndex = 5;
            // 
            // TreeSecimler
            // 
            this.TreeSecimler.Columns.AddRange(new DevExpress.XtraTreeList.Columns.TreeListColumn[] {
            this.colSecimSektorveyaUrun});
            this.TreeSecimler.Cursor = System.Windows.Forms.Cursors.Hand;
            this.TreeSecimler.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TreeSecimler.KeyFieldName = "SektorId";
            this.TreeSecimler.Location = new System.Drawing.Point(0, 0);
            this.TreeSecimler.Name = "TreeSecimler";
            this.TreeSecimler.OptionsSelection.EnableAppearanceFocusedCell = false;
            this.TreeSecimler.OptionsView.ShowIndicator = false;
            this.TreeSecimler.ParentFieldName = "ParentId";
            this.TreeSecimler.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {
            this.CmdSecimKaldir});
            this.TreeSecimler.Size = new System.Drawing.Size(685, 596);
            this.TreeSecimler.TabIndex = 5;
            // 
            // colSecimSektorveyaUrun
            // 
            this.colSecimSektorveyaUrun.AppearanceHeader.Options.UseTextOptions = true;
            this.colSecimSektorveyaUrun.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colSecimSektorveyaUrun.Caption = "SEÇİLİ SEKTÖRLER veya ÜRÜNLER";
            this.colSecimSektorveyaUrun.FieldName = "SektorAd";
            this.colSecimSektorveyaUrun.Name = "colSecimSektorveyaUrun";
            this.colSecimSektorveyaUrun.OptionsColumn.AllowEdit = false;
            this.colSecimSektorveyaUrun.Visible = true;
            this.colSecimSektorveyaUrun.VisibleIndex = 0;
            this.colSecimSektorveyaUrun.Width = 622;
            // 
            // CmdSecimKaldir
            // 
            this.CmdSecimKaldir.AutoHeight = false;
            this.CmdSecimKaldir.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Kaldır", -1, true, true, false, DevExpress.XtraEditors.ImageLocation.MiddleCenter, null, new DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), serializableAppearanceObject2, "", null, null, true)});
            this.CmdSecimKaldir.Name = "CmdSecimKaldir";
            this.CmdSecimKaldir.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor;
            // 
            // panel3
            // 
            this.panel3.Controls.Add(this.CmdDaralt);
            this.panel3.Controls.Add(this.CmdExpand);
            this.panel3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel3.Location = new System.Drawing.Point(460, 3);
            this.panel3.Name = "panel3";
            this.panel3.Size = new System.Drawing.Size(685, 23);
            this.panel3.TabIndex = 6;
            // 
            // CmdDaralt
            // 
            this.CmdDaralt.Appearance.Font = new System.Drawing.Font("Tahoma", 7.75F, System.Drawing.FontStyle.Bold);
            this.CmdDaralt.Appearance.Options.UseFont = true;
            this.CmdDaralt.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdDaralt.Location = new System.Drawing.Point(72, 1);
            this.CmdDaralt.Name = "CmdDaralt";
            this.CmdDaralt.Size = new System.Drawing.Size(69, 22);
            this.CmdDaralt.TabIndex = 10;
            this.CmdDaralt.Text = "Daralt";
            this.CmdDaralt.Click += new System.EventHandler(this.CmdDaralt_Click);
            // 
            // CmdExpand
            // 
            this.CmdExpand.Appearance.Font = new System.Drawing.Font("Tahoma", 7.75F, System.Drawing.FontStyle.Bold);
            this.CmdExpand.Appearance.Options.UseFont = true;
            this.CmdExpand.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdExpand.Location = new System.Drawing.Point(0, 1);
            this.CmdExpand.Name = "CmdExpand";
            this.CmdExpand.Size = new System.Drawing.Size(69, 22);
            this.CmdExpand.TabIndex = 9;
            this.CmdExpand.Text = "Genişlet";
            this.CmdExpand.Click += new System.EventHandler(this.CmdExpand_Click);
            // 
            // FrmSecim_FirmaSektorArama
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1148, 671);
            this.Controls.Add(this.tableLayoutPanel1);
            this.Name = "FrmSecim_FirmaSektorArama";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "FİRMA SEKTÖR SEÇİMİ";
            this.Load += new System.EventHandler(this.FrmSecim_FirmaSektorler_Load);
            ((System.ComponentModel.ISupportInitialize)(this.TreeSektorler)).EndInit();
            this.tableLayoutPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.txtArama.Properties)).EndInit();
            this.panel1.ResumeLayout(false);
            this.panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.TreeSecimler)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.CmdSecimKaldir)).EndInit();
            this.panel3.ResumeLayout(false);
            this.ResumeLayout(false);
        }
    }
}
