using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using DevExpress.XtraGrid.Views.Grid;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace UysFiltreLib.Tests
{
    // The membership database of the SQL stand-in that test.sh starts, and a way to write rows.
    static class Uys
    {
        public static readonly string Conn = Environment.GetEnvironmentVariable("MAIN_CONN").Replace("Initial Catalog=MailSystem", "Initial Catalog=UyeKayitDB");

        static Uys() { Variables.ConnectionString = Conn; }

        public static void Run(string sql, params object[] values)
        {
            using (var con = new SqlConnection(Conn))
            using (var cmd = new SqlCommand(sql, con))
            {
                for (int i = 0; i < values.Length; i++) cmd.Parameters.AddWithValue("@p" + i, values[i] ?? DBNull.Value);
                con.Open();
                cmd.ExecuteNonQuery();
            }
        }

        public static T Find<T>(Control parent, string name) where T : Control =>
            (T)parent.Controls.Find(name, true).First();

        public static IEnumerable<T> All<T>(Control parent) where T : Control =>
            parent.Controls.Cast<Control>().SelectMany(c => (c is T t ? new[] { t } : new T[0]).Concat(All<T>(c)));

        // Clicks the toolbar item with this caption, as a user does.
        public static void Bar(Control form, string caption) =>
            All<ToolStrip>(form).SelectMany(s => s.Items.Cast<ToolStripItem>()).First(i => i.Text == caption).PerformClick();

        // Selects the tree node with this text and presses Space on it, as a user ticks it.
        public static void Tick(Control parent, string text)
        {
            var tree = All<TreeView>(parent).First();
            tree.SelectedNode = Nodes(tree.Nodes).First(n => n.Text.Trim() == text);
            typeof(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(tree, new object[] { new KeyEventArgs(Keys.Space) });
        }

        // The first row of the grid that holds this text.
        public static DataGridViewRow Row(DataGridView grid, string text) =>
            grid.Rows.Cast<DataGridViewRow>().First(r => r.Cells.Cast<DataGridViewCell>().Any(c => text.Equals(c.Value)));

        // Ticks the row's check box, as a user clicks it.
        public static void Check(DataGridViewRow row) =>
            row.Cells[row.DataGridView.Columns.OfType<DataGridViewCheckBoxColumn>().First().Index].Value = true;

        // The values of a field in the rows the view shows, in their order.
        public static string[] Column(GridView view, string field) =>
            Enumerable.Range(0, view.RowCount).Select(i => (string)view.GetRowCellValue(i, field)).ToArray();

        public static IEnumerable<TreeNode> Nodes(TreeNodeCollection level) => level.Cast<TreeNode>().SelectMany(n => new[] { n }.Concat(Nodes(n.Nodes)));

        // A number of its own for each test, used as the members' association so tests see only their own rows.
        public static int NewId() => new Random().Next(100000, 999999);
    }

    // A test with an association of its own (Variables.DernekId while it runs) and its firms and members.
    public abstract class UysTest : IDisposable
    {
        protected readonly int d = Uys.NewId();
        protected UysTest() { Variables.DernekId = d; }
        public void Dispose() { Variables.DernekId = -1; }

        protected void Firm(string ad, string sektorler = null) =>
            Uys.Run("INSERT INTO M_FirmaKart (DernekID, KartTipi, IsDeleted, FirmaAd, SektorKodlar) VALUES (@p0, 1, 0, @p1, @p2)", d, ad, sektorler);

        // firma names a firm of the association.
        protected void Member(string ad, string soyad = "Uye", int? durum = null, int? no = null, DateTime? tarih = null, decimal? bakiye = null,
            int? sms = null, string firma = null, string mail = null, string kategori = null, string meslek = null) =>
            Uys.Run("INSERT INTO M_UyeKart (DernekID, Ad, Soyad, UyeDurumID, UyeNo, UyelikTarih, UBakiye, ChSms, EMailAdres, Kategori, Meslek, FirmaID) " +
                "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, (SELECT FirmaID FROM M_FirmaKart WHERE DernekID = @p0 AND FirmaAd = @p11))",
                d, ad, soyad, durum, no, tarih, bakiye, sms, mail, kategori, meslek, firma);
    }

    // Acts on the forms that open modally while a test runs: each Step gets the newest open form
    // of its type and does what a user would; message boxes' texts are recorded and answered OK.
    sealed class Dialogs : IDisposable
    {
        public readonly List<string> Texts = new List<string>();
        readonly Queue<Func<Form, bool>> steps = new Queue<Func<Form, bool>>();
        readonly Timer timer = new Timer { Interval = 30 };

        public Dialogs()
        {
            timer.Tick += (s, e) =>
            {
                foreach (Form f in Application.OpenForms.Cast<Form>().ToArray())
                {
                    var text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
                    if (text != null)
                    {
                        Texts.Add((string)text.GetValue(f));
                        f.Controls.OfType<Button>().First().PerformClick();
                    }
                    else if (steps.Count > 0 && f.Modal && steps.Peek()(f)) steps.Dequeue();
                }
            };
            timer.Start();
        }

        public void Step<T>(Action<T> act) where T : Form =>
            steps.Enqueue(f => { if (!(f is T t)) return false; act(t); return true; });

        public void Dispose() => timer.Dispose();
    }
}
