// Stand-in for DevExpress XtraBars: a bar manager whose top bar becomes a ToolStrip in its dock control, and a popup menu.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public enum BarDockStyle { None, Left, Top, Right, Bottom, Standalone }
    public enum BarItemPaintStyle { Standard, Caption, CaptionInMenu, CaptionGlyph }
    [Flags] public enum BarLinkUserDefines { None = 0, Caption = 1, Glyph = 2, PaintStyle = 4, Width = 8 }

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }
    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class BarItem : Component
    {
        public string Caption { get; set; }
        public int Id { get; set; }
        public string Name { get; set; }
        public int ImageIndex { get; set; } = -1;
        public event ItemClickEventHandler ItemClick;
        public void PerformClick() => ItemClick?.Invoke(this, new ItemClickEventArgs(this));
        internal BarManager Manager;
        internal Image Glyph => (Manager?.Images as ImageCollection)?.Get(ImageIndex);

        internal virtual ToolStripItem Make(bool menu)
        {
            var t = menu ? (ToolStripItem)new ToolStripMenuItem(Caption, Glyph) : new ToolStripButton(Caption, Glyph) { TextImageRelation = TextImageRelation.ImageBeforeText };
            t.Click += (s, e) => PerformClick();
            return t;
        }
    }

    public class BarButtonItem : BarItem { }

    // An editor in a bar; EditValue is what it holds.
    public class BarEditItem : BarItem
    {
        object value;
        ButtonEdit editor;
        public RepositoryItem Edit { get; set; }
        public int Width { get; set; } = 100;

        public object EditValue
        {
            get => value;
            set { this.value = value; if (editor != null) editor.EditValue = value; }
        }

        internal override ToolStripItem Make(bool menu)
        {
            editor = new ButtonEdit { Width = Width, EditValue = value };
            if (Edit is RepositoryItemButtonEdit be)
            {
                editor.Properties.Buttons.AddRange(be.Buttons.ToArray());
                editor.ButtonClick += (s, e) => be.RaiseButtonClick(s, e.Button);
            }
            editor.EditValueChanged += (s, e) => value = editor.EditValue;
            return new ToolStripControlHost(editor) { AutoSize = false, Width = Width, Height = 22, ToolTipText = Caption };
        }
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) { Item = item; }
        /// <summary>
        /// userDefines and paintStyle are dropped in this stub, unlike DevExpress, where a link
        /// keeps them to decide how it is painted.
        /// </summary>
        public LinkPersistInfo(BarLinkUserDefines userDefines, BarItem item, BarItemPaintStyle paintStyle) { Item = item; }
        /// <summary>
        /// Only the item, beginGroup and a positive width for an edit item are kept. keyTip,
        /// visible, glyph and the other arguments are ignored here, while DevExpress honors them,
        /// for example by hiding a link that is not visible.
        /// </summary>
        public LinkPersistInfo(BarLinkUserDefines userDefines, BarItem item, string keyTip, bool beginGroup, bool mostRecentlyUsed, bool visible, int width, Image glyph, BarItemPaintStyle paintStyle)
        {
            Item = item;
            BeginGroup = beginGroup;
            if (item is BarEditItem e && width > 0) e.Width = width;
        }
        public BarItem Item { get; }
        public bool BeginGroup { get; }
    }

    /// <summary>
    /// None of these options changes anything in this stub. In DevExpress they control the bar's
    /// drag border, its quick customization button and whether it fills its row.
    /// </summary>
    public class OptionsBar
    {
        public bool AllowQuickCustomization { get; set; }
        public bool DrawDragBorder { get; set; }
        public bool RotateWhenVertical { get; set; }
        public bool UseWholeRow { get; set; }
    }

    public class Bar
    {
        public string BarName { get; set; }
        public string Text { get; set; }
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public OptionsBar OptionsBar { get; } = new OptionsBar();
        public NotifyCollection<LinkPersistInfo> LinksPersistInfo { get; } = new NotifyCollection<LinkPersistInfo>();
    }

    public class BarDockControl : Control { }

    public class BarManager : Component, ISupportInitialize
    {
        public BarManager() { }
        public BarManager(IContainer container) { container?.Add(this); }
        public NotifyCollection<Bar> Bars { get; } = new NotifyCollection<Bar>();
        public List<BarDockControl> DockControls { get; } = new List<BarDockControl>();
        public NotifyCollection<BarItem> Items { get; } = new NotifyCollection<BarItem>();
        public NotifyCollection<RepositoryItem> RepositoryItems { get; } = new NotifyCollection<RepositoryItem>();
        public Control Form { get; set; }
        public object Images { get; set; }
        public int MaxItemId { get; set; }

        public void BeginInit() { }

        // Builds each docked bar as a ToolStrip inside the dock control on the same side.
        public void EndInit()
        {
            // The ToolStrips are built only when EndInit runs, so links added afterwards do not
            // show until it runs again. DevExpress bars show newly added links at once.
            foreach (var i in Items) i.Manager = this;
            foreach (var bar in Bars)
            {
                var side = bar.DockStyle == BarDockStyle.Bottom ? DockStyle.Bottom : bar.DockStyle == BarDockStyle.Left ? DockStyle.Left : bar.DockStyle == BarDockStyle.Right ? DockStyle.Right : DockStyle.Top;
                var host = DockControls.FirstOrDefault(d => d.Dock == side);
                if (host == null) continue;
                var strip = new ToolStrip { Dock = DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden, ImageScalingSize = (Images as ImageCollection)?.ImageSize ?? new Size(16, 16) };
                foreach (var link in bar.LinksPersistInfo)
                {
                    if (link.BeginGroup) strip.Items.Add(new ToolStripSeparator());
                    if (link.Item is BarEditItem && !string.IsNullOrEmpty(link.Item.Caption)) strip.Items.Add(new ToolStripLabel(link.Item.Caption));
                    link.Item.Manager = this;
                    strip.Items.Add(link.Item.Make(false));
                }
                host.Controls.Add(strip);
                if (side == DockStyle.Top || side == DockStyle.Bottom) host.Height = Math.Max(host.Height, strip.PreferredSize.Height);
            }
        }
    }

    public class PopupMenu : Component, ISupportInitialize
    {
        public PopupMenu() { }
        public PopupMenu(IContainer container) { container?.Add(this); }
        public string Name { get; set; }
        public BarManager Manager { get; set; }
        public NotifyCollection<LinkPersistInfo> LinksPersistInfo { get; } = new NotifyCollection<LinkPersistInfo>();

        public void ShowPopup(Point screenPoint)
        {
            var menu = new ContextMenuStrip();
            foreach (var l in LinksPersistInfo) { l.Item.Manager = Manager; menu.Items.Add(l.Item.Make(true)); }
            menu.Show(screenPoint);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraBars.Alerter
{
    internal static class Placeholder { }
}
