namespace UysFiltreLib
{
    partial class FrmSecim_GrupBy
    {
        private System.ComponentModel.IContainer components = null;

        private DevExpress.XtraGrid.GridControl gridControl1;
        private DevExpress.XtraGrid.Views.Grid.GridView gridView1;
        private DevExpress.XtraGrid.Columns.GridColumn colAlanAd;
        private DevExpress.XtraGrid.Columns.GridColumn colSecim;
        private DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit ChSecim;
        private DevExpress.XtraEditors.SimpleButton CmdTamam;
        private DevExpress.XtraEditors.SimpleButton CmdIptal;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        private void InitializeComponent()
        {
            DevExpress.XtraGrid.StyleFormatCondition styleFormatCondition1 = new DevExpress.XtraGrid.StyleFormatCondition();
            this.colSecim = new DevExpress.XtraGrid.Columns.GridColumn();
            this.ChSecim = new DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit();
            this.gridControl1 = new DevExpress.XtraGrid.GridControl();
            this.gridView1 = new DevExpress.XtraGrid.Views.Grid.GridView();
            this.colAlanAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.CmdTamam = new DevExpress.XtraEditors.SimpleButton();
            this.CmdIptal = new DevExpress.XtraEditors.SimpleButton();
            ((System.ComponentModel.ISupportInitialize)(this.ChSecim)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridControl1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).BeginInit();
            this.SuspendLayout();
            // 
            // colSecim
            // 
            this.colSecim.AppearanceHeader.Options.UseTextOptions = true;
            this.colSecim.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colSecim.Caption = "SECİM";
            this.colSecim.ColumnEdit = this.ChSecim;
            this.colSecim.FieldName = "Secim";
            this.colSecim.Name = "colSecim";
            this.colSecim.OptionsColumn.AllowMove = false;
            this.colSecim.OptionsColumn.FixedWidth = true;
            this.colSecim.Visible = true;
            this.colSecim.VisibleIndex = 0;
            this.colSecim.Width = 58;
            // 
            // ChSecim
            // 
            this.ChSecim.AutoHeight = false;
            this.ChSecim.Name = "ChSecim";
            // 
            // gridControl1
            // 
            this.gridControl1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
            | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.gridControl1.Cursor = System.Windows.Forms.Cursors.Hand;
            this.gridControl1.Location = new System.Drawing.Point(4, 3);
            this.gridControl1.MainView = this.gridView1;
            this.gridControl1.Name = "gridControl1";
            this.gridControl1.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {
            this.ChSecim});
            this.gridControl1.Size = new System.Drawing.Size(423, 438);
            this.gridControl1.TabIndex = 0;
            this.gridControl1.ViewCollection.AddRange(new DevExpress.XtraGrid.Views.Base.BaseView[] {
            this.gridView1});
            // 
            // gridView1
            // 
            this.gridView1.Columns.AddRange(new DevExpress.XtraGrid.Columns.GridColumn[] {
            this.colSecim,
            this.colAlanAd});
            styleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(224)))), ((int)(((byte)(224)))), ((int)(((byte)(224)))));
            styleFormatCondition1.Appearance.Options.UseBackColor = true;
            styleFormatCondition1.ApplyToRow = true;
            styleFormatCondition1.Column = this.colSecim;
            styleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal;
            styleFormatCondition1.Value1 = true;
            this.gridView1.FormatConditions.AddRange(new DevExpress.XtraGrid.StyleFormatCondition[] {
            styleFormatCondition1});
            this.gridView1.GridControl = this.gridControl1;
            this.gridView1.Name = "gridView1";
            this.gridView1.OptionsSelection.EnableAppearanceFocusedCell = false;
            this.gridView1.OptionsView.ShowAutoFilterRow = true;
            this.gridView1.OptionsView.ShowGroupPanel = false;
            this.gridView1.OptionsView.ShowIndicator = false;
            // 
            // colAlanAd
            // 
            this.colAlanAd.AppearanceHeader.Options.UseTextOptions = true;
            this.colAlanAd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.colAlanAd.Caption = "ALAN";
            this.colAlanAd.FieldName = "AlanAd";
            this.colAlanAd.Name = "colAlanAd";
            this.colAlanAd.OptionsColumn.AllowEdit = false;
            this.colAlanAd.Visible = true;
            this.colAlanAd.VisibleIndex = 1;
            this.colAlanAd.Width = 362;
            // 
            // CmdTamam
            // 
            this.CmdTamam.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdTamam.Appearance.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.CmdTamam.Appearance.Options.UseFont = true;
            this.CmdTamam.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdTamam.Location = new System.Drawing.Point(345, 447);
            this.CmdTamam.Name = "CmdTamam";
            this.CmdTamam.Size = new System.Drawing.Size(82, 34);
            this.CmdTamam.TabIndex = 1;
            this.CmdTamam.Text = "&Tamam";
            this.CmdTamam.Click += new System.EventHandler(this.CmdTamam_Click);
            // 
            // CmdIptal
            // 
            this.CmdIptal.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.CmdIptal.Appearance.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.CmdIptal.Appearance.Options.UseFont = true;
            this.CmdIptal.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdIptal.Location = new System.Drawing.Point(3, 447);
            this.CmdIptal.Name = "CmdIptal";
            this.CmdIptal.Size = new System.Drawing.Size(130, 34);
            this.CmdIptal.TabIndex = 2;
            this.CmdIptal.Text = "&Seçimleri temizle";
            this.CmdIptal.Click += new System.EventHandler(this.CmdIptal_Click);
            // 
            // FrmSecim_GrupBy
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(431, 485);
            this.Controls.Add(this.CmdIptal);
            this.Controls.Add(this.CmdTamam);
            this.Controls.Add(this.gridControl1);
            this.MinimizeBox = false;
            this.Name = "FrmSecim_GrupBy";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Filtreleme";
            this.Load += new System.EventHandler(this.FrmSecim_GrupBy_Load);
            ((System.ComponentModel.ISupportInitialize)(this.ChSecim)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridControl1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).EndInit();
            this.ResumeLayout(false);
        }

        #endregion
    }
}
