namespace UysFiltreLib.Forms
{
    partial class FrmSecim_Kategoriler
    {
        private System.ComponentModel.IContainer components = null;

        private System.Windows.Forms.TreeView TreeKategoriler;
        private DevExpress.XtraEditors.LabelControl labelControl1;
        private DevExpress.XtraEditors.ButtonEdit KrArama;
        private DevExpress.XtraEditors.SimpleButton CmdTamam;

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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FrmSecim_Kategoriler));
            DevExpress.Utils.SerializableAppearanceObject serializableAppearanceObject1 = new DevExpress.Utils.SerializableAppearanceObject();
            this.TreeKategoriler = new System.Windows.Forms.TreeView();
            this.labelControl1 = new DevExpress.XtraEditors.LabelControl();
            this.KrArama = new DevExpress.XtraEditors.ButtonEdit();
            this.CmdTamam = new DevExpress.XtraEditors.SimpleButton();
            ((System.ComponentModel.ISupportInitialize)(this.KrArama.Properties)).BeginInit();
            this.SuspendLayout();
            // 
            // TreeKategoriler
            // 
            this.TreeKategoriler.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
            | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.TreeKategoriler.CheckBoxes = true;
            this.TreeKategoriler.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.TreeKategoriler.Location = new System.Drawing.Point(6, 40);
            this.TreeKategoriler.Name = "TreeKategoriler";
            this.TreeKategoriler.Size = new System.Drawing.Size(538, 514);
            this.TreeKategoriler.TabIndex = 0;
            this.TreeKategoriler.AfterCheck += new System.Windows.Forms.TreeViewEventHandler(this.objTreeGrpKod1_AfterCheck);
            // 
            // labelControl1
            // 
            this.labelControl1.Appearance.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.labelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder;
            this.labelControl1.Location = new System.Drawing.Point(16, 17);
            this.labelControl1.Name = "labelControl1";
            this.labelControl1.Size = new System.Drawing.Size(44, 14);
            this.labelControl1.TabIndex = 98;
            this.labelControl1.Text = "Ara Bul";
            // 
            // KrArama
            // 
            this.KrArama.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.KrArama.Location = new System.Drawing.Point(66, 12);
            this.KrArama.Name = "KrArama";
            this.KrArama.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.KrArama.Properties.Appearance.Options.UseBackColor = true;
            this.KrArama.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, true, true, false, DevExpress.XtraEditors.ImageLocation.MiddleCenter, ((System.Drawing.Image)(resources.GetObject("KrArama.Properties.Buttons"))), new DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), serializableAppearanceObject1, "", null, null, true)});
            this.KrArama.Size = new System.Drawing.Size(478, 22);
            this.KrArama.TabIndex = 97;
            this.KrArama.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.KrArama_ButtonClick);
            this.KrArama.KeyDown += new System.Windows.Forms.KeyEventHandler(this.KrArama_KeyDown);
            // 
            // CmdTamam
            // 
            this.CmdTamam.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.CmdTamam.Cursor = System.Windows.Forms.Cursors.Hand;
            this.CmdTamam.Location = new System.Drawing.Point(460, 560);
            this.CmdTamam.Name = "CmdTamam";
            this.CmdTamam.Size = new System.Drawing.Size(84, 34);
            this.CmdTamam.TabIndex = 99;
            this.CmdTamam.Text = "Tamam";
            this.CmdTamam.Click += new System.EventHandler(this.CmdTamam_Click);
            // 
            // FrmSecim_Kategoriler
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(556, 596);
            this.Controls.Add(this.CmdTamam);
            this.Controls.Add(this.labelControl1);
            this.Controls.Add(this.KrArama);
            this.Controls.Add(this.TreeKategoriler);
            this.Name = "FrmSecim_Kategoriler";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Kategoriler";
            this.Load += new System.EventHandler(this.FrmFlt_CokluGrup_Load);
            ((System.ComponentModel.ISupportInitialize)(this.KrArama.Properties)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion
    }
}
