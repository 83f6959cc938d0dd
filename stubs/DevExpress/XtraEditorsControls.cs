// Stand-in for DevExpress XtraEditors.Controls: editor buttons, item types and event arguments.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraEditors.Controls
{
    public enum ButtonPredefines { Glyph, Combo, Delete, SpinUp, SpinDown, Ellipsis, DropDown, Close, OK, Plus, Minus, Search }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
    public enum BorderStyles { Default, NoBorder, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003 }

    // A collection that tells its owner when it changes.
    public class NotifyCollection<T> : Collection<T>
    {
        internal event Action Changed;
        public void AddRange(T[] items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); Changed?.Invoke(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed?.Invoke(); }
        protected override void SetItem(int index, T item) { base.SetItem(index, item); Changed?.Invoke(); }
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(); }
        internal void Raise() => Changed?.Invoke();
    }

    public class EditorButton
    {
        public EditorButton() : this(ButtonPredefines.Ellipsis) { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        /// <summary>
        /// Only kind, caption, width, enabled, visible and image are kept here; isLeft,
        /// imageLocation, shortcut, appearance, toolTip, tag, superTip and enableImageTransparency
        /// are ignored, whereas the DevExpress EditorButton stores each of them in its own
        /// property.
        /// </summary>
        public EditorButton(ButtonPredefines kind, string caption, int width, bool enabled, bool visible, bool isLeft, ImageLocation imageLocation,
            Image image, KeyShortcut shortcut, AppearanceObject appearance, string toolTip, object tag, SuperToolTip superTip, bool enableImageTransparency)
        {
            Kind = kind; Caption = caption; Width = width; Enabled = enabled; Visible = visible; Image = image;
        }
        public ButtonPredefines Kind { get; set; }
        public string Caption { get; set; } = "";
        public int Width { get; set; } = -1;
        public bool Enabled { get; set; } = true;
        public bool Visible { get; set; } = true;
        public Image Image { get; set; }

        internal string Glyph => Kind switch
        {
            ButtonPredefines.Glyph => Image == null ? Caption : "",
            ButtonPredefines.Combo or ButtonPredefines.DropDown => "▼",
            ButtonPredefines.Delete or ButtonPredefines.Close => "✕",
            ButtonPredefines.SpinUp => "▲",
            ButtonPredefines.SpinDown => "▼",
            ButtonPredefines.OK => "✓",
            ButtonPredefines.Plus => "+",
            ButtonPredefines.Minus => "-",
            ButtonPredefines.Search => "?",
            _ => "…",
        };
    }

    public class EditorButtonCollection : NotifyCollection<EditorButton> { }

    public class ButtonPressedEventArgs : EventArgs
    {
        public ButtonPressedEventArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }
    public delegate void ButtonPressedEventHandler(object sender, ButtonPressedEventArgs e);

    public class CloseUpEventArgs : EventArgs
    {
        public CloseUpEventArgs(object value) { Value = value; }
        public object Value { get; set; }
    }
    public delegate void CloseUpEventHandler(object sender, CloseUpEventArgs e);

    public class ImageComboBoxItem
    {
        public ImageComboBoxItem() { }
        /// <summary>
        /// The imageIndex argument is dropped, and this stub has no ImageIndex property, unlike the
        /// DevExpress ImageComboBoxItem, which keeps the index into its image list.
        /// </summary>
        public ImageComboBoxItem(string description, object value, int imageIndex) { Description = description; Value = value; }
        public string Description { get; set; }
        public object Value { get; set; }
        public override string ToString() => Description;
    }
    public class ImageComboBoxItemCollection : NotifyCollection<ImageComboBoxItem> { }

    public class RadioGroupItem
    {
        public RadioGroupItem() { }
        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public object Value { get; set; }
        public string Description { get; set; }
    }
    public class RadioGroupItemCollection : NotifyCollection<RadioGroupItem> { }

    public class ComboBoxItemCollection : NotifyCollection<object> { }

    public class CheckedListBoxItem
    {
        public CheckedListBoxItem(object value, string description) { Value = value; Description = description; }
        public object Value { get; set; }
        public string Description { get; set; }
        CheckState state;
        internal CheckedListBoxItemCollection Owner;
        public CheckState CheckState { get => state; set { state = value; Owner?.Raise(); } }
        public override string ToString() => Description;
    }
    public class CheckedListBoxItemCollection : NotifyCollection<CheckedListBoxItem>
    {
        public void Add(object value, string description) => Add(new CheckedListBoxItem(value, description));
        protected override void InsertItem(int index, CheckedListBoxItem item) { item.Owner = this; base.InsertItem(index, item); }
    }
}
