/*
 * Checks the picker behind the member filter's Meslek button: it lists the field's distinct values
 * in order and returns the ticked ones joined by semicolons.
 */
using System.Linq;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Grid;
using Xunit;

namespace UysFiltreLib.Tests
{
    public class ValuePickerTests
    {
        [Fact]
        public void TickedDistinctValuesOfAFieldComeBackJoined()
        {
            // Avukat is inserted twice, and the picker's single Avukat row shows duplicates are
            // listed once. These rows go under association 1, not a per-test number.
            foreach (var meslek in new[] { "Mimar", "Avukat", "Doktor", "Avukat" })
                Uys.Run("INSERT INTO M_UyeKart (DernekID, Ad, Soyad, Meslek) VALUES (1, N'Test', N'Üye', @p0)", meslek);
            using (var dialogs = new Dialogs())
            using (var filter = new FrmFltUyeFiltre())
            {
                var meslek = Uys.Find<ButtonEdit>(filter, "Meslek");
                dialogs.Step<FrmSecim_GrupBy>(picker =>
                {
                    var view = (GridView)Uys.Find<GridControl>(picker, "gridControl1").MainView;
                    var values = Uys.Column(view, "AlanAd").ToList();
                    Assert.Equal(new[] { "Avukat", "Doktor", "Mimar" }, values);
                    view.SetRowCellValue(values.IndexOf("Mimar"), "Secim", true);
                    view.SetRowCellValue(values.IndexOf("Avukat"), "Secim", true);
                    Uys.Find<SimpleButton>(picker, "CmdTamam").PerformClick();
                });
                meslek.PerformClick(meslek.Properties.Buttons[0]);
                // The values are joined in grid order, not tick order, and have no trailing
                // semicolon.
                Assert.Equal("Avukat;Mimar", meslek.Text);
            }
        }
    }
}
