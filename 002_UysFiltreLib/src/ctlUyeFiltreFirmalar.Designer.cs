namespace UysFiltreLib
{
    partial class ctlUyeFiltreFirmalar
    {
        private System.ComponentModel.IContainer components = null;

        private DevExpress.XtraBars.BarManager BarMenu;
        private DevExpress.XtraBars.Bar bar1;
        public DevExpress.XtraBars.BarEditItem BatItemArama;
        public DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit txtArama;
        private DevExpress.XtraBars.BarDockControl barDockControl1;
        private DevExpress.XtraBars.BarDockControl barDockControl2;
        private DevExpress.XtraBars.BarDockControl barDockControl3;
        private DevExpress.XtraBars.BarDockControl barDockControl4;
        private DevExpress.XtraGrid.GridControl gridFirmalar;
        private DevExpress.XtraGrid.Views.Grid.GridView gridView1;
        private DevExpress.XtraGrid.Columns.GridColumn colSecim;
        private DevExpress.XtraGrid.Columns.GridColumn colFirmaAd;
        private DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit ChSecim;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.BarMenu = new DevExpress.XtraBars.BarManager(this.components);
            this.bar1 = new DevExpress.XtraBars.Bar();
            this.BatItemArama = new DevExpress.XtraBars.BarEditItem();
            this.txtArama = new DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit();
            this.barDockControl1 = new DevExpress.XtraBars.BarDockControl();
            this.barDockControl2 = new DevExpress.XtraBars.BarDockControl();
            this.barDockControl3 = new DevExpress.XtraBars.BarDockControl();
            this.barDockControl4 = new DevExpress.XtraBars.BarDockControl();
            this.gridFirmalar = new DevExpress.XtraGrid.GridControl();
            this.gridView1 = new DevExpress.XtraGrid.Views.Grid.GridView();
            this.colSecim = new DevExpress.XtraGrid.Columns.GridColumn();
            this.colFirmaAd = new DevExpress.XtraGrid.Columns.GridColumn();
            this.ChSecim = new DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit();
            ((System.ComponentModel.ISupportInitialize)(this.BarMenu)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtArama)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridFirmalar)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChSecim)).BeginInit();
            this.SuspendLayout();
            // 
            // BarMenu
            // 
            this.BarMenu.Bars.AddRange(new DevExpress.XtraBars.Bar[] {
            this.bar1});
            this.BarMenu.DockControls.Add(this.barDockControl1);
            this.BarMenu.DockControls.Add(this.barDockControl2);
            this.BarMenu.DockControls.Add(this.barDockControl3);
            this.BarMenu.DockControls.Add(this.barDockControl4);
            this.BarMenu.Form = this;
            this.BarMenu.Items.AddRange(new DevExpress.XtraBars.BarItem[] {
            this.BatItemArama});
            this.BarMenu.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {
            this.txtArama});
            // 
            // bar1
            // 
            this.bar1.BarName = "Arama";
            this.bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top;
            this.bar1.LinksPersistInfo.AddRange(new DevExpress.XtraBars.LinkPersistInfo[] {
            new DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle | DevExpress.XtraBars.BarLinkUserDefines.Width, this.BatItemArama, "", true, true, true, 300, null, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)});
            this.bar1.OptionsBar.AllowQuickCustomization = false;
            this.bar1.OptionsBar.DrawDragBorder = false;
            this.bar1.OptionsBar.UseWholeRow = true;
            this.bar1.Text = "Arama";
            // 
            // BatItemArama
            // 
            this.BatItemArama.Caption = "Firma ara :";
            this.BatItemArama.Edit = this.txtArama;
            this.BatItemArama.Name = "BatItemArama";
            this.BatItemArama.Width = 300;
            // 
            // txtArama
            // 
            this.txtArama.AutoHeight = false;
            this.txtArama.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton()});
            this.txtArama.Name = "txtArama";
            this.txtArama.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.txtArama_ButtonClick);
            // 
            // barDockControl1..4
            // 
            this.barDockControl1.Dock = System.Windows.Forms.DockStyle.Top;
            this.barDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.barDockControl3.Dock = System.Windows.Forms.DockStyle.Left;
            this.barDockControl4.Dock = System.Windows.Forms.DockStyle.Right;
            // 
            // gridFirmalar
            // 
            this.gridFirmalar.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gridFirmalar.MainView = this.gridView1;
            this.gridFirmalar.Name = "gridFirmalar";
            this.gridFirmalar.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {
            this.ChSecim});
            this.gridFirmalar.TabIndex = 0;
            this.gridFirmalar.ViewCollection.AddRange(new DevExpress.XtraGrid.Views.Base.BaseView[] {
            this.gridView1});
            // 
            // gridView1
            // 
            this.gridView1.Columns.AddRange(new DevExpress.XtraGrid.Columns.GridColumn[] {
            this.colSecim,
            this.colFirmaAd});
            this.gridView1.GridControl = this.gridFirmalar;
            this.gridView1.Name = "gridView1";
            this.gridView1.OptionsView.ShowGroupPanel = false;
            this.gridView1.OptionsView.ShowIndicator = false;
            this.gridView1.CellValueChanging += new DevExpress.XtraGrid.Views.Base.CellValueChangedEventHandler(this.gridView1_CellValueChanging);
            // 
            // colSecim
            // 
            this.colSecim.Caption = "Seçim";
            this.colSecim.ColumnEdit = this.ChSecim;
            this.colSecim.FieldName = "Secim";
            this.colSecim.Name = "colSecim";
            this.colSecim.OptionsColumn.FixedWidth = true;
            this.colSecim.Visible = true;
            this.colSecim.VisibleIndex = 0;
            this.colSecim.Width = 50;
            // 
            // colFirmaAd
            // 
            this.colFirmaAd.Caption = "Firma";
            this.colFirmaAd.FieldName = "FirmaAd";
            this.colFirmaAd.Name = "colFirmaAd";
            this.colFirmaAd.OptionsColumn.AllowEdit = false;
            this.colFirmaAd.Visible = true;
            this.colFirmaAd.VisibleIndex = 1;
            this.colFirmaAd.Width = 400;
            // 
            // ChSecim
            // 
            this.ChSecim.AutoHeight = false;
            this.ChSecim.Name = "ChSecim";
            // 
            // ctlUyeFiltreFirmalar
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.gridFirmalar);
            this.Controls.Add(this.barDockControl3);
            this.Controls.Add(this.barDockControl4);
            this.Controls.Add(this.barDockControl2);
            this.Controls.Add(this.barDockControl1);
            this.Name = "ctlUyeFiltreFirmalar";
            this.Size = new System.Drawing.Size(500, 500);
            ((System.ComponentModel.ISupportInitialize)(this.BarMenu)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtArama)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridFirmalar)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ChSecim)).EndInit();
            this.ResumeLayout(false);
        }

        #endregion
    }
}
