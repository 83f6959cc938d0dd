/*
 * Sets up a member filter form. After the designer builds the controls, SetDefault goes through
 * the editors on each tab page of TabCtl and attaches key and button handlers to them. It then
 * fills six lookup combo boxes from database tables and ends by calling InitColumnVisibleTrue.
 * SetDefault has to run after InitializeComponent because it walks the controls the designer
 * created. When it finishes, SecimGrupByDiziBoyut holds the number of button editors that were
 * given the SecimGrupBy_ButtonClick handler.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.Xpo;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraEditors.Repository;
using UysFiltreLib.Forms;

namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre : System.Windows.Forms.Form
    {
        private int curX;
        private int curY;

        private XPServerCollectionSource xpoServer = null;
        private ArrayList GridColumnVisibleTrue = new ArrayList();
        public List<M_UyeKart> ListSecimUyeler = new List<M_UyeKart>();
        public DialogResult Soru = DialogResult.None;
        public List<M_Secim>[] SecimGrupBy = null;
        /// <summary>
        /// Starts at zero and is only increased in SetDefault, once for each ButtonEdit that gets
        /// SecimGrupBy_ButtonClick.
        /// </summary>
        private int SecimGrupByDiziBoyut = 0;
        public ctlUyeFiltreFirmalar objUyeFiltreFirmalar = null;
        private string SektorKodlar = string.Empty;
        private UysFiltreLib.Forms.FrmSecim_Kategoriler oformKategori = null;
        private ArrayList DiziGrupKod = new ArrayList();

        public FrmFltUyeFiltre()
        {
            InitializeComponent();
            SetDefault();
        }


        #region SetDefault

        private void SetDefault()
        {
            // Only the direct children of each tab page are visited, so an editor placed inside a
            // panel or group box on a page gets no handlers.
            foreach (var obj in TabCtl.Controls)
            {
                // Types are matched by exact full name, so a subclass is never picked up. The same
                // test below keeps a DateEdit out of the ButtonEdit branch even though DateEdit
                // derives from ButtonEdit.
                if (obj.GetType().ToString() == "DevExpress.XtraTab.XtraTabPage")
                {
                    DevExpress.XtraTab.XtraTabPage xtraTabPage = ((DevExpress.XtraTab.XtraTabPage)obj);
                    if (xtraTabPage != null)
                    {
                        foreach (Object obj2 in xtraTabPage.Controls)
                        {
                            //Tarih alanlarında enter event
                            if (obj2.GetType().ToString() == "DevExpress.XtraEditors.DateEdit")
                            {
                                DevExpress.XtraEditors.DateEdit txtTextEdit = ((DevExpress.XtraEditors.DateEdit)obj2);

                                txtTextEdit.KeyDown += new KeyEventHandler(Enter_KeyDown);
                            }
                            if (obj2.GetType().ToString() == "DevExpress.XtraEditors.ButtonEdit")
                            {
                                DevExpress.XtraEditors.ButtonEdit txtTextEdit = ((DevExpress.XtraEditors.ButtonEdit)obj2);
                                // Button editors on TabEgitim or TabFirma, and those named
                                // Sektoru, KategoriNace, Olcek, Yapisi or UyelikKategorisi, are
                                // not routed to SecimGrupBy_ButtonClick and are not counted. Every
                                // other ButtonEdit on a page is routed and counted.
                                if (xtraTabPage.Name != "TabEgitim" && txtTextEdit.Name != "Sektoru" && txtTextEdit.Name != "KategoriNace" && txtTextEdit.Name != "Olcek" && txtTextEdit.Name != "Yapisi" && txtTextEdit.Name != "UyelikKategorisi" && xtraTabPage.Name != "TabFirma")
                                {
                                    txtTextEdit.ButtonClick += new DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(this.SecimGrupBy_ButtonClick);
                                    SecimGrupByDiziBoyut++;
                                }
                                // Enter_KeyDown is attached to every ButtonEdit, whether or not it
                                // passed the name test above.
                                txtTextEdit.KeyDown += new KeyEventHandler(Enter_KeyDown);
                            }
                            if (obj2.GetType().ToString() == "DevExpress.XtraEditors.TextEdit")
                            {
                                DevExpress.XtraEditors.TextEdit txtTextEdit = ((DevExpress.XtraEditors.TextEdit)obj2);

                                txtTextEdit.KeyDown += new KeyEventHandler(Enter_KeyDown);
                            }
                        }
                    }
                }
            }



            //Fill combo boxes
            DataTable dt = DBFunctions.GetDataTable("Select * From P_UyeDurum");
            // An empty filter and empty sort with CurrentRows return all current rows in the
            // table's own order. The Order By in the DernekAd query is therefore what decides the
            // order of that list, while the other lists follow whatever order the database
            // returns.
            DataRow[] dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                // Each item carries the row's ID column as its value and the name column,
                // converted to text, as its description. The same pattern is used for the other
                // five lookups.
                UyeDurumId.Properties.Items.Add(row["UyeDurumID"], row["UyeDurumAd"].ToString());
            }

            dt = DBFunctions.GetDataTable("Select * From P_UyeGorev");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                UyeGorevId.Properties.Items.Add(row["UyeGorevID"], row["UyeGorevAd"].ToString());
            }

            dt = DBFunctions.GetDataTable("Select * From P_UyeGrubu");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                UyeGrupId.Properties.Items.Add(row["UyeGrupID"], row["UyeGrupAd"].ToString());
            }

            dt = DBFunctions.GetDataTable("Select * From P_EgtDurum");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                EgtDurumId.Properties.Items.Add(row["EgtDurumID"], row["EgtDurumAd"].ToString());
            }

            dt = DBFunctions.GetDataTable("Select * From P_Sube");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                Sube.Properties.Items.Add(row["SubeID"], row["SubeAd"].ToString());
            }

            dt = DBFunctions.GetDataTable("Select * From M_DernekTanim Order By DernekAd");
            dr = dt.Select("", "", DataViewRowState.CurrentRows);
            foreach (DataRow row in dr)
            {
                DernekID.Properties.Items.Add(row["DernekID"], row["DernekAd"].ToString());
            }
            InitColumnVisibleTrue();
        }
            #endregion
    }
}
