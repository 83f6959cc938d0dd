/*
 * Drives the member filter form as a user would, through the sector tree picker, the category
 * picker and the firm popup, and checks both the criterion each returns and the members the filter
 * then lists. Each test writes its rows under the association number d that UysTest draws, so its
 * assertions see only its own firms and members. Modal pickers go through Dialogs: each Step here
 * is queued before the click that opens its form, and the timer runs the step once that form is
 * up.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraTreeList;
using UysFiltreLib.Forms;
using Xunit;

namespace UysFiltreLib.Tests
{
    // The sector, category and firm pickers as the member filter opens them; each narrows the members.
    public class PickerTests : UysTest
    {
        /// <summary>
        /// Presses the Arabul toolbar item and reads the Ad column of the member grid; sorting the
        /// names keeps the assertions independent of the grid's row order.
        /// </summary>
        static string[] Members(FrmFltUyeFiltre filter)
        {
            Uys.Bar(filter, "Arabul");
            var view = (GridView)Uys.Find<GridControl>(filter, "gridUyeListe").MainView;
            return Uys.Column(view, "Ad").OrderBy(x => x).ToArray();
        }

        [Fact]
        public void SectorsFoundAndTickedComeBackAsCodesAndShowWithTheirParents()
        {
            // Three sectors with ids drawn from d: Gida at the root (parent 0), and Un and Seker
            // under it. For d = 500000 the ids are 500000, 500001 and 500002.
            foreach (var (id, ad, parent) in new[] { (d, "Gida " + d, 0), (d + 1, "Un " + d, d), (d + 2, "Seker " + d, d) })
                Uys.Run("INSERT INTO P_FirmaSektorler (SektorId, SektorAd, ParentId) VALUES (@p0, @p1, @p2)", id, ad, parent);
            // A firm's SektorKodlar holds sector ids, each closed by a semicolon. Each firm gets
            // one of the two child sectors, and each member gets one of the firms.
            Firm("Degirmen", (d + 1) + ";");
            Firm("Fabrika", (d + 2) + ";");
            Member("Unlu", firma: "Degirmen");
            Member("Sekerli", firma: "Fabrika");
            FrmSecim_FirmaSektorArama picked = null;
            using (var dialogs = new Dialogs())
            using (var filter = new FrmFltUyeFiltre())
            {
                filter.Show();
                dialogs.Step<FrmSecim_FirmaSektorArama>(picker =>
                {
                    picked = picker;
                    // The search text is in lower case while the node reads Un d, and Tick must
                    // still find that node in the tree the search leaves.
                    Uys.Find<ButtonEdit>(picker, "txtArama").Text = "un " + d;
                    Uys.Tick(Uys.Find<TreeList>(picker, "TreeSektorler"), "Un " + d);
                    Uys.Find<SimpleButton>(picker, "CmdTamam").PerformClick();
                });
                Uys.Find<DevExpress.XtraTab.XtraTabControl>(filter, "TabCtl").SelectedTab = Uys.Find<TabPage>(filter, "TabFirma");
                Uys.Find<SimpleButton>(filter, "CmdSektorSec").PerformClick();
                // The picker returns the ticked id with its semicolon, in the same form as a
                // firm's SektorKodlar: 500001; for d = 500000.
                Assert.Equal((d + 1) + ";", picked.SektorKodlar);
                // The chosen sectors show as a tree, with Gida as the parent of the ticked Un even
                // though Gida itself was not ticked.
                var chosen = Uys.All<TreeView>(Uys.Find<TreeList>(filter, "TreeSecimler")).First().Nodes;
                Assert.Equal("Gida " + d, chosen.Cast<TreeNode>().Single().Text.Trim());
                Assert.Equal("Un " + d, chosen[0].Nodes.Cast<TreeNode>().Single().Text.Trim());
                // Only Unlu is listed, since its firm carries sector d + 1 while Sekerli's firm
                // carries only d + 2.
                Assert.Equal(new[] { "Unlu" }, Members(filter));
                // A tick undone by Cancel leaves the chosen sectors as they were.
                dialogs.Step<FrmSecim_FirmaSektorArama>(picker =>
                {
                    Uys.Tick(Uys.Find<TreeList>(picker, "TreeSektorler"), "Seker " + d);
                    Uys.Find<SimpleButton>(picker, "CmdIptal").PerformClick();
                });
                Uys.Find<SimpleButton>(filter, "CmdSektorSec").PerformClick();
                // Still only Unlu, because the Seker tick was dropped and Sekerli's firm does not
                // match.
                Assert.Equal(new[] { "Unlu" }, Members(filter));
            }
        }

        [Fact]
        public void ChosenCategoriesNarrowTheMembersByAnyOrAll()
        {
            // a is a three-digit code from 100 to 999, and b extends it by 0001. For d = 123456,
            // 123456 % 900 = 156, so a is 256 and b is 2560001.
            string a = (d % 900 + 100).ToString(), b = a + "0001";
            foreach (var (kod, ad) in new[] { (a, "Sanayi " + d), (b, "Maden " + d) })
                Uys.Run("INSERT INTO P_TreeGrup (TabloAd, DernekID, GrupKod, GrupAd, SiraId) VALUES ('UYE_KART', 1, @p0, @p1, 1)", kod, ad);
            // A member's Kategori lists group codes, each written as A plus the code and a
            // semicolon. Bir has only a, Iki has both, and Yok has none.
            Member("Bir", kategori: "A" + a + ";");
            Member("Iki", kategori: "A" + a + ";A" + b + ";");
            Member("Yok");
            bool keptAfterSearch = false;
            using (var dialogs = new Dialogs())
            using (var filter = new FrmFltUyeFiltre())
            {
                filter.Show();
                dialogs.Step<FrmSecim_Kategoriler>(picker =>
                {
                    Uys.Tick(picker, "Sanayi " + d);
                    Uys.Tick(picker, "Maden " + d);
                    // A search reloads the tree with the ticks kept.
                    var arama = Uys.Find<ButtonEdit>(picker, "KrArama");
                    arama.Text = "Sanayi " + d;
                    arama.PerformClick(arama.Properties.Buttons[0]);
                    // The result is kept in a local and asserted after the filter has taken the
                    // picker's answer.
                    keptAfterSearch = Uys.Nodes(Uys.All<TreeView>(picker).First().Nodes).Single(n => n.Text == "Sanayi " + d).Checked;
                    // The picker is closed without OK, yet the filter's list still shows both
                    // ticked groups afterwards.
                    picker.Close();
                });
                Uys.Find<DevExpress.XtraTab.XtraTabControl>(filter, "TabCtl").SelectedTab = Uys.Find<TabPage>(filter, "TabKategoriler");
                Uys.Find<SimpleButton>(filter, "CmdKategoriSecim").PerformClick();
                var list = Uys.Find<ImageListBoxControl>(filter, "listBoxGrupSecim");
                Assert.True(keptAfterSearch);
                Assert.Equal(new[] { "Sanayi " + d, "Maden " + d }, Enumerable.Range(0, list.ItemCount).Select(i => list.Items[i].ToString()));
                // With KategoriKriterTip at its first option, a member matches on any chosen
                // group: Bir and Iki both carry Sanayi, while Yok carries none.
                Assert.Equal(new[] { "Bir", "Iki" }, Members(filter));
                // Index 1 asks for all chosen groups, which only Iki carries.
                Uys.Find<RadioGroup>(filter, "KategoriKriterTip").SelectedIndex = 1;
                Assert.Equal(new[] { "Iki" }, Members(filter));
            }
            // Assigning: the saved codes come up ticked, and OK hands back the ticked codes.
            using (var atama = new FrmSecim_Kategoriler("UYE_KART") { IslemTip = "ATAMA", GrupKod = "A" + b + ";" })
            {
                atama.Show();
                // In ATAMA mode the codes in GrupKod come up ticked; here that is only b, so only
                // Maden is checked.
                Assert.Equal(new[] { "Maden " + d }, Uys.Nodes(Uys.All<TreeView>(atama).First().Nodes).Where(n => n.Checked).Select(n => n.Text));
                Uys.Tick(atama, "Sanayi " + d);
                Uys.Find<SimpleButton>(atama, "CmdTamam").PerformClick();
                // The saved code comes first and the new tick follows it, so for a = 256 this
                // gives A2560001;A256;.
                Assert.Equal("A" + b + ";A" + a + ";", atama.Kategori);
            }
        }

        [Fact]
        public void FirmsSearchedAndPickedInThePopupBecomeTheFirmCriterion()
        {
            foreach (var firma in new[] { "Alfa", "Alfabe", "Beta" }) Firm(firma);
            Member("Birinci", firma: "Alfa");
            Member("Ikinci", firma: "Beta");
            Member("Ucuncu", firma: "Alfabe");
            // The Dialogs instance queues no Step, because the firm list opens as a popup and not
            // as a modal form; the instance still answers message boxes.
            using (new Dialogs())
            using (var filter = new FrmFltUyeFiltre())
            {
                filter.Show();
                var firmalar = Uys.Find<PopupContainerEdit>(filter, "Firmalar");
                firmalar.PerformClick(firmalar.Properties.Buttons[0]);
                var popup = filter.objUyeFiltreFirmalar;
                var grid = Uys.All<DataGridView>(popup).First();
                // All three firms of this association are listed before any search is made.
                Assert.Equal(3, grid.Rows.Count);
                var arama = (ButtonEdit)Uys.All<ToolStrip>(popup).SelectMany(s => s.Items.OfType<ToolStripControlHost>()).First().Control;
                arama.Text = "Be";
                arama.PerformClick(arama.Properties.Buttons[0]);
                Uys.Check(grid.Rows[0]);
                arama.Text = "Alfa";
                arama.PerformClick(arama.Properties.Buttons[0]);
                // Searching Alfa leaves two rows, and the first of them is checked; the tick made
                // on Beta before this reload is still kept.
                Assert.Equal(2, grid.Rows.Count);
                Uys.Check(grid.Rows[0]);
                popup.FindForm().Close();
                // Firms are written in the order they were checked, each followed by a semicolon.
                Assert.Equal("Beta;Alfa;", firmalar.Text);
                // Ucuncu is left out because its firm Alfabe only begins with Alfa, so the
                // criterion matches whole firm names.
                Assert.Equal(new[] { "Birinci", "Ikinci" }, Members(filter));
            }
        }
    }
}
