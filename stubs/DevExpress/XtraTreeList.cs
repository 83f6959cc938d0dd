// Stand-in for DevExpress XtraTreeList: a data-bound tree (KeyFieldName/ParentFieldName) over a WinForms TreeView with check boxes.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;

namespace DevExpress.XtraTreeList.Columns
{
    public class TreeListOptionsColumn { public bool AllowEdit { get; set; } = true; }

    public class TreeListColumn : Component
    {
        public string Name { get; set; }
        public string FieldName { get; set; }
        public string Caption { get; set; }
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; } = -1;
        public int Width { get; set; }
        public int MinWidth { get; set; }
        public TreeListOptionsColumn OptionsColumn { get; } = new TreeListOptionsColumn();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
    }
}

namespace DevExpress.XtraTreeList.Nodes
{
    // A row of the bound list shown as a tree node.
    public class TreeListNode
    {
        internal readonly TreeNode View;
        internal TreeListNode(object row, TreeNode view) { Row = row; View = view; view.Tag = this; }
        internal object Row { get; }
        public List<TreeListNode> Nodes { get; } = new List<TreeListNode>();
        public bool Checked { get => View.Checked; set => View.Checked = value; }
        /// <summary>
        /// Only Checked and Unchecked exist here. Setting Indeterminate unchecks the node, whereas
        /// a DevExpress node keeps an indeterminate check state.
        /// </summary>
        public CheckState CheckState { get => Checked ? CheckState.Checked : CheckState.Unchecked; set => Checked = value == CheckState.Checked; }
        public object GetValue(string fieldName) => TreeList.Read(Row, fieldName);
    }
}

namespace DevExpress.XtraTreeList
{
    public class NodeEventArgs : EventArgs
    {
        public NodeEventArgs(TreeListNode node) { Node = node; }
        public TreeListNode Node { get; }
    }
    public delegate void NodeEventHandler(object sender, NodeEventArgs e);

    public class TreeListOptionsView
    {
        public bool ShowCheckBoxes { get; set; }
        public bool ShowColumns { get; set; } = true;
        public bool ShowIndicator { get; set; } = true;
    }

    public class TreeListOptionsSelection { public bool EnableAppearanceFocusedCell { get; set; } = true; }

    public class TreeList : Control, ISupportInitialize
    {
        readonly TreeView tree = new TreeView { Dock = DockStyle.Fill, HideSelection = false };
        readonly List<TreeListNode> roots = new List<TreeListNode>();
        object dataSource;

        public TreeList()
        {
            Controls.Add(tree);
            tree.AfterCheck += (s, e) => { if (e.Action != TreeViewAction.Unknown && e.Node.Tag is TreeListNode n) AfterCheckNode?.Invoke(this, new NodeEventArgs(n)); };
        }

        public NotifyCollection<TreeListColumn> Columns { get; } = new NotifyCollection<TreeListColumn>();
        public NotifyCollection<RepositoryItem> RepositoryItems { get; } = new NotifyCollection<RepositoryItem>();
        public TreeListOptionsView OptionsView { get; } = new TreeListOptionsView();
        public TreeListOptionsSelection OptionsSelection { get; } = new TreeListOptionsSelection();
        public string KeyFieldName { get; set; } = "ID";
        public string ParentFieldName { get; set; } = "ParentID";
        public event NodeEventHandler AfterCheckNode;

        internal static object Read(object row, string field)
        {
            var pd = row == null || field == null ? null : TypeDescriptor.GetProperties(row).Find(field, true);
            return pd?.GetValue(row);
        }

        public object DataSource
        {
            get => dataSource;
            // The tree is built only when DataSource is assigned. Later changes to Columns,
            // ShowCheckBoxes or the bound rows show only after the next assignment, while the
            // DevExpress control follows such changes itself.
            set { dataSource = value; Build(); }
        }

        void Build()
        {
            tree.BeginUpdate();
            tree.Nodes.Clear();
            roots.Clear();
            tree.CheckBoxes = OptionsView.ShowCheckBoxes;
            var rows = (dataSource is IListSource ls ? ls.GetList() : dataSource as IEnumerable)?.Cast<object>().ToList() ?? new List<object>();
            var shown = Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
            // Each node is one label: the visible columns' values joined by two spaces. Captions,
            // widths and the header row are never drawn, unlike the DevExpress tree, which lays
            // values out in columns.
            var nodes = rows.Select(r => new TreeListNode(r, new TreeNode(string.Join("  ", shown.Select(c => Convert.ToString(Read(r, c.FieldName))))))).ToList();
            var byKey = new Dictionary<string, TreeListNode>();
            foreach (var n in nodes) byKey[Convert.ToString(Read(n.Row, KeyFieldName))] = n;
            foreach (var n in nodes)
            {
                var pk = Convert.ToString(Read(n.Row, ParentFieldName));
                if (byKey.TryGetValue(pk, out var p) && p != n) { p.Nodes.Add(n); p.View.Nodes.Add(n.View); }
                else { roots.Add(n); tree.Nodes.Add(n.View); }
            }
            tree.EndUpdate();
        }

        IEnumerable<TreeListNode> All(IEnumerable<TreeListNode> level) => level.SelectMany(n => new[] { n }.Concat(All(n.Nodes)));

        public TreeListNode FindNodeByFieldValue(string fieldName, object value) =>
            All(roots).FirstOrDefault(n => Equals(Read(n.Row, fieldName), value) || Convert.ToString(Read(n.Row, fieldName)) == Convert.ToString(value));

        public void ExpandAll() => tree.ExpandAll();
        public void CollapseAll() => tree.CollapseAll();
        public void BeginInit() { }
        public void EndInit() { }
    }
}
