/*
 * Each test seeds rows through Uys.Run and the Member and Firm helpers, opens FrmFltUyeFiltre
 * inside a Dialogs scope, sets its editors by control name, presses bar items or buttons, then
 * checks a grid column or the form's selected member list. Rows that should be filtered out are
 * seeded beside the expected ones, so an assertion fails if any criterion stops narrowing the
 * list.
 */
using System;
using System.Collections;
using System.Linq;
using DevExpress.Data.Filtering;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using Xunit;

namespace UysFiltreLib.Tests
{
    public class MemberFilterTests : UysTest
    {
        [Fact]
        public void EachCriterionNarrowsTheMembers()
        {
            // The tag goes into every name that should pass the quick search typed at 286.
            string tag = "Qz" + d;
            Uys.Run("INSERT INTO P_UyeDurum (UyeDurumID, UyeDurumAd) VALUES (@p0, @p1)", d, "Aktif " + d);
            foreach (var firma in new[] { "Acme", "Zeta" }) Firm(firma);
            var day = new DateTime(2020, 6, 1);
            // This row passes every criterion, so it is the only one expected at 289.
            Member("Ali", tag, d, 5, day, 50, 1, "Acme");
            // Each of these fails one criterion only: name, status, number, date, debt, flag, quick search, firm.
            Member("Veli", tag, d, 5, day, 50, 1, "Acme");
            Member("Ali", tag + "b", d + 1, 5, day, 50, 1, "Acme");
            // Number 9 falls outside the 3 to 7 range set at 279 and 280, while 5 lies inside it.
            Member("Ali", tag + "c", d, 9, day, 50, 1, "Acme");
            // One year back gives 2019-06-01, before the 2020-01-01 start date.
            Member("Ali", tag + "d", d, 5, day.AddYears(-1), 50, 1, "Acme");
            // A debt of 0 fails the BorcuOlan choice at 283.
            Member("Ali", tag + "e", d, 5, day, 0, 1, "Acme");
            // A flag of 0 fails ChSms set to 1.
            Member("Ali", tag + "f", d, 5, day, 50, 0, "Acme");
            // The name Baska lacks the tag, so only the quick search rejects it.
            Member("Ali", "Baska", d, 5, day, 50, 1, "Acme");
            // Zeta does not start with the Ac firm text set at 285.
            Member("Ali", tag + "g", d, 5, day, 50, 1, "Zeta");
            using (new Dialogs())
            using (var filter = new FrmFltUyeFiltre())
            {
                filter.Show();
                var durum = Uys.Find<CheckedComboBoxEdit>(filter, "UyeDurumId");
                durum.Properties.Items.First(i => i.Description == "Aktif " + d).CheckState = CheckState.Checked;
                Uys.Find<ButtonEdit>(filter, "Ad").Text = "Ali";
                Uys.Find<ButtonEdit>(filter, "UyeNo").Text = "3";
                Uys.Find<TextEdit>(filter, "BitUyeNo").Text = "7";
                Uys.Find<DateEdit>(filter, "BasUyeTarih").EditValue = new DateTime(2020, 1, 1);
                Uys.Find<DateEdit>(filter, "BitUyeTarih").EditValue = new DateTime(2020, 12, 31);
                Uys.Find<ImageComboBoxEdit>(filter, "cbBorcDurumu").EditValue = "BorcuOlan";
                Uys.Find<ImageComboBoxEdit>(filter, "ChSms").EditValue = 1;
                Uys.Find<PopupContainerEdit>(filter, "Firmalar").Text = "Ac";
                // The first control hosted in any tool strip takes the quick search text.
                Uys.All<ToolStrip>(filter).SelectMany(s => s.Items.OfType<ToolStripControlHost>()).First().Control.Text = tag;
                Uys.Bar(filter, "Arabul");
                var view = (GridView)Uys.Find<GridControl>(filter, "gridUyeListe").MainView;
                // Sorting makes the check independent of grid row order.
                Assert.Equal(new[] { "Ali " + tag }, Uys.Column(view, "Isim").OrderBy(x => x));
            }
            // A criterion whose first condition sits in a nested group still names its field.
            var nested = new GroupOperator(GroupOperatorType.Or) { Operands = { new GroupOperator { Operands = { new BinaryOperator("Meslek", "Mimar", BinaryOperatorType.Equal), new BinaryOperator("Ad", "Ali", BinaryOperatorType.Equal) } }, new BinaryOperator("Ad", "Veli", BinaryOperatorType.Equal) } };
            // The call needs the flag by reference; only the returned field list is checked.
            bool changed = false;
            // Wrapping the Or group in another group checks that the walk descends two levels and
            // stops at Meslek, its first condition.
            Assert.Equal(new[] { "Meslek" }, DBFunctions.GetGridColumnVisibleTrue(new ArrayList(), new GroupOperator { Operands = { nested } }, ref changed).Cast<string>());
        }

        [Fact]
        public void MembersAreTickedOneByOneOrAllClearedAndCancelled()
        {
            Uys.Run("INSERT INTO P_UyeDurum (UyeDurumID, UyeDurumAd) VALUES (@p0, @p1)", d, "Aktif " + d);
            Uys.Run("INSERT INTO P_UyeGrubu (UyeGrupID, UyeGrupAd) VALUES (@p0, @p1)", d, "Genc " + d);
            Member("Ayse", "Kaya", d, 1, DateTime.Today, 0, 1, null, "ayse@uye.com");
            // The update runs before Can is added, so only Ayse gets the group.
            Uys.Run("UPDATE M_UyeKart SET UyeGrupID = @p0 WHERE DernekID = @p0", d);
            Member("Can", "Tan", 1, 2, DateTime.Today, 0, 1, null, "can@uye.com");
            using (new Dialogs())
            using (var filter = new FrmFltUyeFiltre())
            {
                filter.Show();
                Uys.Bar(filter, "Arabul");
                // Ticking the Tan row puts only Can in the selection.
                Uys.Check(Uys.Row(Uys.All<DataGridView>(Uys.Find<GridControl>(filter, "gridUyeListe")).First(), "Tan"));
                Assert.Equal(new[] { "can@uye.com" }, filter.ListSecimUyeler.Select(u => u.EMailAdres));
                Uys.Find<SimpleButton>(filter, "CmdTumunuSec").PerformClick();
                Assert.Equal(new[] { "ayse@uye.com", "can@uye.com" }, filter.ListSecimUyeler.Select(u => u.EMailAdres).OrderBy(x => x));
                var ayse = filter.ListSecimUyeler.Single(u => u.EMailAdres == "ayse@uye.com");
                // Selected members carry the status and group names, not only their ids.
                Assert.Equal(new[] { "Aktif " + d, "Genc " + d }, new[] { ayse.UyeDurumAd, ayse.UyeGrupAd });
                Uys.Find<SimpleButton>(filter, "CmdSecimleriKaldir").PerformClick();
                Assert.Empty(filter.ListSecimUyeler);
                // Selecting everything and then cancelling must leave the selection empty and Soru
                // set to Cancel.
                Uys.Find<SimpleButton>(filter, "CmdTumunuSec").PerformClick();
                Uys.Find<SimpleButton>(filter, "CmdIptal").PerformClick();
                Assert.Equal(DialogResult.Cancel, filter.Soru);
                Assert.Empty(filter.ListSecimUyeler);
            }
        }
    
        [Fact]
        public void ColumnChooserAddsAFieldAndTheFilterRowNarrowsTheList()
        {
            // The named argument sets only the profession and leaves the other parameters at their
            // defaults.
            foreach (var (ad, meslek) in new[] { ("Ayse", "Mimar"), ("Can", "Avukat") })
                Member(ad, meslek: meslek);
            using (new Dialogs())
            using (var filter = new FrmFltUyeFiltre())
            {
                filter.Show();
                Uys.Bar(filter, "Arabul");
                var view = (GridView)Uys.Find<GridControl>(filter, "gridUyeListe").MainView;
                Uys.Find<SimpleButton>(filter, "CmdAlanEkleCikar").PerformClick();
                // The first checked list on the customization form lists the grid columns; ticking
                // Meslek adds that field.
                var chooser = view.CustomizationForm.Controls.OfType<CheckedListBox>().First();
                chooser.SetItemChecked(chooser.Items.Cast<GridColumn>().ToList().FindIndex(c => c.FieldName == "Meslek"), true);
                // Yinele reloads the list so the newly added Meslek column is filled.
                Uys.Bar(filter, "Yinele");
                Assert.Equal(new[] { "Avukat", "Mimar" }, Uys.Column(view, "Meslek").OrderBy(x => x));
                Uys.Check(Uys.Row(Uys.All<DataGridView>(Uys.Find<GridControl>(filter, "gridUyeListe")).First(), "Ayse"));
                Uys.Find<SimpleButton>(filter, "CmdGridFiltre").PerformClick();
                // Typing 1 in the first filter row text box leaves only Ayse, the row ticked at
                // 341.
                Uys.All<TextBox>(Uys.Find<GridControl>(filter, "gridUyeListe")).First().Text = "1";
                Assert.Equal(new[] { "Ayse" }, Uys.Column(view, "Ad"));
            }
        }
    }
}
