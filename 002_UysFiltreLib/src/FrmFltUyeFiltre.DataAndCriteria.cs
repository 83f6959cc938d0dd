/*
 * Builds the member list filter for this form and applies it to the member grid. The filter
 * controls on the tab pages, the number and date range editors and the option combos are turned
 * into one XPO criteria tree. InitData creates the server-mode source over the member view on
 * first use, with the field list in GridColumnVisibleTrue that InitColumnVisibleTrue fills. It
 * then takes the tree from GetKriterOP, adds quick search and firm conditions, sets it as a fixed
 * filter and binds the grid. If DBFunctions.GetGridColumnVisibleTrue raises its flag, xpoServer is
 * dropped and InitData starts over with the field list it returned.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.Xpo;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.Data.Filtering;
using DevExpress.XtraBars.Alerter;
using DevExpress.XtraBars;

namespace UysFiltreLib
{
    public partial class FrmFltUyeFiltre : Form
    {
        /// <summary>
        /// Shows a wait dialog for the whole load, so the inner call made after a column-list
        /// change runs under a second dialog.
        /// </summary>
        void InitData()
        {
            using (new DevExpress.Utils.WaitDialogForm("Veriler Yükleniyor", "Lütfen Bekleyiniz."))
            {
                // The source is only built when none exists. Otherwise the existing source is kept
                // and only its filter is replaced below.
                if (xpoServer == null)
                {
                    //Formda sadece arama kriter alanları için Gridde Visible True alanlar yeterli olmuyor tüm alanları dahil et
                    string aliaslar = string.Empty;
                    // Joins the field names with commas, e.g. DernekID, UyeID and Isim become
                    // "DernekID,UyeID,Isim". The first name gets no leading comma because the
                    // string is still empty at that point.
                    foreach (string kolon in GridColumnVisibleTrue) aliaslar += aliaslar == string.Empty ? kolon : "," + kolon;

                    // Loads the member view with the joined field list and UyeID as the key
                    // argument. The grid is switched to server mode, so filtering runs on the
                    // server through FixedFilterCriteria rather than in memory.
                    xpoServer = DBFunctions.XpoVeriYukle("View_UyeListe", aliaslar, "UyeID");
                    xpoServer.AllowEdit = true;
                    gridUyeListe.ServerMode = true;
                }

                if (xpoServer != null)
                {
                    GroupOperator qa = GetKriterOP();
                    bool attentionForGridView = false;
                    // Passes the current field list and the criteria to DBFunctions, which returns
                    // the list to keep and may set attentionForGridView through ref.
                    GridColumnVisibleTrue = DBFunctions.GetGridColumnVisibleTrue(GridColumnVisibleTrue, qa, ref attentionForGridView);
                    // When the flag is set, the source is discarded and InitData calls itself so a
                    // new source is built from the updated list. The return stops this call from
                    // applying criteria to the discarded source.
                    if (attentionForGridView)
                    {
                        xpoServer = null;
                        this.InitData();
                        return;
                    }

                    // Quick search adds one OR group in which each displayable property must
                    // contain the typed text. For example, "ali" becomes Prop LIKE '%ali%' for
                    // each property.
                    if (HizliArama.EditValue != null && !string.IsNullOrEmpty(HizliArama.EditValue.ToString()))
                    {
                        GroupOperator qaHzArm = new GroupOperator();
                        qaHzArm.OperatorType = GroupOperatorType.Or;

                        // DisplayableProperties is a ';' separated list. The "This" entry is
                        // skipped because it names the object itself, not a field.
                        string[] DiziArms = xpoServer.DisplayableProperties.Split(';');
                        foreach (string arnAlanAd in DiziArms)
                        {
                            if (arnAlanAd != "This") qaHzArm.Operands.Add(new BinaryOperator(arnAlanAd, "%" + HizliArama.EditValue + "%", BinaryOperatorType.Like));
                        }

                        qa.Operands.Add(qaHzArm);
                    }

                    // A ';' in the firm text means a multi-selection. In that case the selected
                    // firm cards become a FirmaID IN list, and nothing is added when none are
                    // selected. Text without ';' is matched as a FirmaAd prefix, e.g. "Abc"
                    // becomes LIKE 'Abc%'.
                    if (Firmalar.Text.IndexOf(';') != -1)
                    {
                        //Çoklu seçimde direkt girdi girilmiş
                        if (objUyeFiltreFirmalar != null && objUyeFiltreFirmalar.ItemsSeciliFirmalar.Count > 0)
                        {
                            InOperator io = new InOperator("FirmaID");
                            List<M_FirmaKart> list = objUyeFiltreFirmalar.ItemsSeciliFirmalar.ToList();
                            foreach (M_FirmaKart _Firmalar in list)
                                io.Operands.Add(new OperandValue(_Firmalar.FirmaID));

                            qa.Operands.Add(io);
                        }
                    }
                    else
                    {
                        //Tekli seçimde direkt girdi girilmiş
                        if (!string.IsNullOrWhiteSpace(Firmalar.Text))
                            qa.Operands.Add(new BinaryOperator("FirmaAd", Firmalar.Text + "%", BinaryOperatorType.Like));
                    }
                    // Replaces any earlier fixed filter. The whole tree, including the quick
                    // search and firm parts, is applied on every call.
                    xpoServer.FixedFilterCriteria = qa;

                    gridUyeListe.DataSource = xpoServer;
                }
            }
        }

        /// <summary>
        /// Refills the field list: seven key fields always come first, then every visible grid
        /// column whose field name is not yet listed. A visible Isim column therefore is not added
        /// twice.
        /// </summary>
        void InitColumnVisibleTrue()
        {
            GridColumnVisibleTrue.Clear();

            //Normal Sütunlar
            GridColumnVisibleTrue.Add("DernekID");
            GridColumnVisibleTrue.Add("UyeID");
            GridColumnVisibleTrue.Add("UyeDurumID");
            GridColumnVisibleTrue.Add("FirmaID");
            GridColumnVisibleTrue.Add("EgtDurumID");
            GridColumnVisibleTrue.Add("Isim");
            GridColumnVisibleTrue.Add("SubeID");

            foreach (GridColumn gc in gridView1.Columns)
            {
                if (gc.Visible && gc.FieldName != null && !GridColumnVisibleTrue.Contains(gc.FieldName))
                    GridColumnVisibleTrue.Add(gc.FieldName);
            }
        }

        /// <summary>
        /// Builds the criteria from the filter controls. The default GroupOperator type is AND, so
        /// every added operand must hold for a row to pass. Each optional part is added only when
        /// its control has a value, and the dernek condition always comes first.
        /// </summary>
        public GroupOperator GetKriterOP()
        {
            GroupOperator qa = new GroupOperator();

            //Dernek ID'lerine Göre Kriter
            qa.Operands.Add(DBFunctions.XpoDernekInKriterOp());

            //ButtonEdit Alanlarının Bilgilerini Toplar
            foreach (object f in TabCtl.Controls)
            {
                // Types are matched by full type name, so only controls whose runtime type is
                // exactly XtraTabPage or ButtonEdit are read. A control's Tag holds the database
                // field name it filters on.
                if (f.GetType().ToString() == "DevExpress.XtraTab.XtraTabPage")
                {
                    DevExpress.XtraTab.XtraTabPage tp = (DevExpress.XtraTab.XtraTabPage)f;
                    if (tp != null)
                    {
                        foreach (Control con in tp.Controls)
                        {
                            if (con.GetType().ToString() == "DevExpress.XtraEditors.ButtonEdit")
                            {
                                DevExpress.XtraEditors.ButtonEdit txtArama = (DevExpress.XtraEditors.ButtonEdit)con;
                                if (txtArama.Tag != null && !string.IsNullOrWhiteSpace(txtArama.Text))
                                {
                                    // Text with ';' is split into an IN list of the parts;
                                    // otherwise the text is a prefix match. For example, "3;7"
                                    // becomes Field IN ('3','7'), and "Ka" becomes Field LIKE
                                    // 'Ka%'.
                                    if (txtArama.Text.IndexOf(";") != -1)
                                    {
                                        InOperator op = new InOperator(txtArama.Tag.ToString());
                                        foreach (string sInWhere in txtArama.Text.Split(';'))
                                            op.Operands.Add(new OperandValue(sInWhere));

                                        qa.Operands.Add(op);
                                    }
                                    else
                                        qa.Operands.Add(new BinaryOperator(txtArama.Tag.ToString(), txtArama.Text + "%", BinaryOperatorType.Like));
                                }
                            }
                        }
                    }
                }
            }

            foreach (object f in TabCtl.Controls)
            {
                if (f.GetType().ToString() == "DevExpress.XtraTab.XtraTabPage")
                {
                    DevExpress.XtraTab.XtraTabPage tp = (DevExpress.XtraTab.XtraTabPage)f;
                    if (tp != null)
                    {
                        foreach (Control con in tp.Controls)
                        {
                            // A second pass reads the checked combo boxes on the same pages. The
                            // values of checked items form an IN list on the Tag field.
                            if (con.GetType().ToString() == "DevExpress.XtraEditors.CheckedComboBoxEdit")
                            {
                                DevExpress.XtraEditors.CheckedComboBoxEdit CheckedComboBox = (DevExpress.XtraEditors.CheckedComboBoxEdit)con;
                                if (CheckedComboBox.Tag != null && !string.IsNullOrWhiteSpace(CheckedComboBox.Text))
                                {
                                    InOperator op = new InOperator(CheckedComboBox.Tag.ToString());
                                    for (int sayac = 0; sayac < CheckedComboBox.Properties.Items.Count; sayac++)
                                        if (CheckedComboBox.Properties.Items[sayac].CheckState == CheckState.Checked)
                                            op.Operands.Add(new OperandValue(CheckedComboBox.Properties.Items[sayac].Value));

                                    qa.Operands.Add(op);
                                }
                            }
                        }
                    }
                }
            }

            // Each range helper returns null when its editors are empty, and a null result is
            // skipped. The graduation year range reads EgtBitYil as its start editor.
            GroupOperator op_bas;
            //UyeNo
            op_bas = GetNumaraKriterOp(UyeNo, BitUyeNo, "UyeNo");
            if (op_bas != null)
                qa.Operands.Add(op_bas);

            //Uye Tarih
            op_bas = GetTarihKriterOp(BasUyeTarih, BitUyeTarih, "UyelikTarih");
            if (op_bas != null)
                qa.Operands.Add(op_bas);

            //Uyeluk Durum Tarih
            op_bas = GetTarihKriterOp(BasUyeDurumTarih, BitUyeDurumTarih, "UyeDurumTarih");
            if (op_bas != null)
                qa.Operands.Add(op_bas);

            //Karar Tarih
            op_bas = GetTarihKriterOp(BasKararTarih, BitKararTarih, "KararTarih");
            if (op_bas != null)
                qa.Operands.Add(op_bas);

            //Mezuniyet Yil
            op_bas = GetNumaraKriterOp(EgtBitYil, BitMezuniyetYil, "MezuniyetYil");
            if (op_bas != null)
                qa.Operands.Add(op_bas);

            //EgtOkulNo
            op_bas = GetNumaraKriterOp(EgtOkulNo, BitEgtOkulNo, "EgtOkulNo");
            if (op_bas != null)
                qa.Operands.Add(op_bas);

            //Yas
            op_bas = GetNumaraKriterOp(Yas, BitYas, "Yas");
            if (op_bas != null)
                qa.Operands.Add(op_bas);

            //Borç Durumu Kriteri
            op_bas = GetBorcDurumuOp();
            if (op_bas != null)
                qa.Operands.Add(op_bas);


            //Katalog, SMS, EMAIL ve Mektup Kriterleri
            if (KatalogGozuksun.SelectedIndex > 0)
                qa.Operands.Add(new BinaryOperator("KatalogGozuksun", KatalogGozuksun.EditValue, BinaryOperatorType.Equal));

            // Index 0 of these combos means no filter. Any later choice is compared for equality
            // with the combo's EditValue.
            if (ChSms.SelectedIndex > 0)
                qa.Operands.Add(new BinaryOperator("ChSms", ChSms.EditValue, BinaryOperatorType.Equal));

            if (ChEmail.SelectedIndex > 0)
                qa.Operands.Add(new BinaryOperator("ChEmail", ChEmail.EditValue, BinaryOperatorType.Equal));

            if (ChMektup.SelectedIndex > 0)
                qa.Operands.Add(new BinaryOperator("ChMektup", ChMektup.EditValue, BinaryOperatorType.Equal));


            // For the has-e-mail and has-mobile combos, index 1 keeps rows whose count is above 0
            // and index 2 keeps rows where it is 0. Index 0 adds nothing.
            if (EmailVarYok.SelectedIndex == 1)
                qa.Operands.Add(new BinaryOperator("EmailVarYok", 0, BinaryOperatorType.Greater));

            if (EmailVarYok.SelectedIndex == 2)
                qa.Operands.Add(new BinaryOperator("EmailVarYok", 0, BinaryOperatorType.Equal));


            if (CepTelVarYok.SelectedIndex == 1)
                qa.Operands.Add(new BinaryOperator("CepTelVarYok", 0, BinaryOperatorType.Greater));

            if (CepTelVarYok.SelectedIndex == 2)
                qa.Operands.Add(new BinaryOperator("CepTelVarYok", 0, BinaryOperatorType.Equal));


            if (!string.IsNullOrWhiteSpace(SektorKodlar))
            {
                // Each sector code must appear followed by ';' in the stored SektorKodlar text,
                // and any one match is enough. For example, "12;34" gives LIKE '%12;%' OR LIKE
                // '%34;%'.
                GroupOperator qaSektor = new GroupOperator(GroupOperatorType.Or);
                String[] SektorDizi = SektorKodlar.Split(';');
                foreach (string SectKod in SektorDizi)
                {
                    if (!string.IsNullOrWhiteSpace(SectKod))
                        qaSektor.Operands.Add(new BinaryOperator("SektorKodlar", "%" + SectKod + ";%", BinaryOperatorType.Like));
                }
                qa.Operands.Add(qaSektor);
            }


            if (DiziGrupKod.Count > 0)
            {
                GroupOperator qaGrpKod = new GroupOperator(GroupOperatorType.Or);
                foreach (string grupKod in DiziGrupKod)
                {
                    // With KategoriKriterTip on index 1, each group code goes straight into the
                    // AND group, so a row must contain every code. Otherwise the codes share the
                    // OR group, so any one is enough. For example, codes 5 and 7 become LIKE
                    // '%A5%' and LIKE '%A7%', joined by AND or by OR.
                    if (KategoriKriterTip.SelectedIndex == 1)
                        qa.Operands.Add(new BinaryOperator("Kategori", "%A" + grupKod + "%", BinaryOperatorType.Like));
                    else
                        qaGrpKod.Operands.Add(new BinaryOperator("Kategori", "%A" + grupKod + "%", BinaryOperatorType.Like));
                }
                // The OR group is added only when it has operands. In AND mode it stays empty and
                // is left out.
                if (qaGrpKod.Operands.Count > 0)
                    qa.Operands.Add(qaGrpKod);
            }

            return qa;
        }

        /// <summary>
        /// Builds an inclusive date range on DBTarihAlanAd from two date editors. A filled start
        /// gives &gt;= start, a filled end gives &lt;= end, and both give an AND of the two. Null
        /// is returned when both editors are empty.
        /// </summary>
        GroupOperator GetTarihKriterOp(DevExpress.XtraEditors.DateEdit objBasTarih, DevExpress.XtraEditors.DateEdit objBitTarih, string DBTarihAlanAd)
        {
            // When either editor shows the empty mask "__.__.____", focus moves to the UyeNo
            // editor.
            if (objBasTarih.Text == "__.__.____")
                UyeNo.Focus();
            if (objBitTarih.Text == "__.__.____")
                UyeNo.Focus();

            GroupOperator qa = null;
            if (objBasTarih.Text.Length > 0 || objBitTarih.Text.Length > 0 || objBasTarih.Text.Length > 0 || objBitTarih.Text.Length > 0)
            {
                // A filter on one side only is open-ended. For example, only the start 01.01.2020
                // gives Field >= 2020-01-01 with no upper bound.
                if (objBasTarih.Text.Length > 0 && objBitTarih.Text.Length > 0)
                {
                    qa = new GroupOperator();
                    qa.Operands.Add(new BinaryOperator(DBTarihAlanAd, objBasTarih.DateTime, BinaryOperatorType.GreaterOrEqual));
                    qa.Operands.Add(new BinaryOperator(DBTarihAlanAd, objBitTarih.DateTime, BinaryOperatorType.LessOrEqual));
                }
                else if (objBasTarih.Text.Length > 0)
                {
                    qa = new GroupOperator();
                    qa.Operands.Add(new BinaryOperator(DBTarihAlanAd, objBasTarih.DateTime, BinaryOperatorType.GreaterOrEqual));
                }
                else if (objBitTarih.Text.Length > 0)
                {
                    qa = new GroupOperator();
                    qa.Operands.Add(new BinaryOperator(DBTarihAlanAd, objBitTarih.DateTime, BinaryOperatorType.LessOrEqual));
                }
            }
            return qa;
        }
    }
}
