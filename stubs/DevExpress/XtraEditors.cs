// Stand-in for DevExpress XtraEditors: the editors and controls, each over a plain WinForms control.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public enum ImageLocation { Default, TopCenter, TopLeft, TopRight, MiddleCenter, MiddleLeft, MiddleRight, BottomCenter, BottomLeft, BottomRight }
    public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
    public enum FilterEditorViewMode { Visual, Text, VisualAndText, TextAndVisual }
    public enum HighlightStyle { Default, Standard, Skinned }

    public class XtraForm : Form
    {
        public XtraForm() { Appearance.Changed += () => Appearance.ApplyTo(this); }
        /// <summary>
        /// Skins are not applied in this stub. DevExpress paints the form from LookAndFeel.
        /// </summary>
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public Image BackgroundImageStore { get => BackgroundImage; set => BackgroundImage = value; }
        public ImageLayout BackgroundImageLayoutStore { get => BackgroundImageLayout; set => BackgroundImageLayout = value; }
    }

    public class BaseControl : Control, ISupportInitialize
    {
        /// <summary>
        /// ToolTip, ToolTipTitle and SuperTip are only stored and never shown. DevExpress editors
        /// show them on hover.
        /// </summary>
        public string ToolTip { get; set; } = "";
        public string ToolTipTitle { get; set; } = "";
        public ToolTipIconType ToolTipIconType { get; set; }
        public SuperToolTip SuperTip { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    // An editor hosting one WinForms control (Inner) and raising EditValueChanged.
    public class BaseEdit : BaseControl
    {
        protected readonly RepositoryItem props;
        protected object editValue;
        protected bool silent;
        protected Control Inner;

        public BaseEdit()
        {
            props = CreateProperties();
            props.Changed += ApplyProperties;
            Size = new Size(100, 20);
        }

        protected virtual RepositoryItem CreateProperties() => new RepositoryItem();
        public RepositoryItem Properties => props;
        public object MenuManager { get; set; }
        /// <summary>
        /// Ignored in this stub: pressing Enter does not move focus to the next control as it does
        /// in DevExpress.
        /// </summary>
        public bool EnterMoveNextControl { get; set; }
        public bool IsModified { get; set; }
        public event EventHandler EditValueChanged;

        public virtual object EditValue
        {
            get => editValue;
            set { if (Equals(editValue, value)) return; editValue = value; silent = true; try { ShowValue(); } finally { silent = false; } OnEditValueChanged(); }
        }

        protected virtual void ShowValue() { }
        protected virtual void ApplyProperties() { if (Inner != null) props.Appearance.ApplyTo(Inner); }

        protected void OnEditValueChanged() => EditValueChanged?.Invoke(this, EventArgs.Empty);

        // Called when the user changes the inner control: takes its value as EditValue.
        protected void UserChanged(object value)
        {
            if (silent || Equals(editValue, value)) return;
            editValue = value;
            IsModified = true;
            OnEditValueChanged();
        }

        protected void Host(Control c)
        {
            Inner = c;
            c.Dock = DockStyle.Fill;
            c.KeyDown += (s, e) => OnKeyDown(e);
            c.Click += (s, e) => OnClick(e);
            c.DoubleClick += (s, e) => OnDoubleClick(e);
            c.MouseDown += (s, e) => OnMouseDown(e);
            c.Enter += (s, e) => OnEnter(e);
            c.Leave += (s, e) => { OnLeave(e); foreach (Binding b in DataBindings) b.WriteValue(); };
            Controls.Add(c);
            c.BringToFront();
        }

        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); Inner?.Focus(); }
    }

    public class TextEdit : BaseEdit
    {
        protected TextBox Box;

        public TextEdit()
        {
            Box = CreateBox();
            Host(Box);
            Box.TextChanged += (s, e) => { if (!silent) UserChanged(Box.Text); OnTextChanged(e); };
            ApplyProperties();
        }

        protected virtual TextBox CreateBox() => new TextBox();
        protected override RepositoryItem CreateProperties() => new RepositoryItemTextEdit();
        public new RepositoryItemTextEdit Properties => (RepositoryItemTextEdit)props;

        public override string Text
        {
            get => Box == null ? base.Text : Box.Text;
            set
            {
                if (Box == null) { base.Text = value; return; }
                bool changed = !Equals(editValue, value);
                editValue = value;
                silent = true; try { Box.Text = value; } finally { silent = false; }
                if (changed) OnEditValueChanged();
            }
        }

        protected override void ShowValue() => Box.Text = props.DisplayFormat.Format(editValue);

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Box == null) return;
            var p = Properties;
            Box.ReadOnly = p.ReadOnly;
            if (p.PasswordChar != '\0') Box.PasswordChar = p.PasswordChar;
            if (p.Appearance.Options.UseTextOptions && p.Appearance.TextOptions.HAlignment == HorzAlignment.Center) Box.TextAlign = HorizontalAlignment.Center;
            if (p.Appearance.TextOptions.HAlignment == HorzAlignment.Far) Box.TextAlign = HorizontalAlignment.Right;
        }
    }

    public class MemoEdit : TextEdit
    {
        protected override TextBox CreateBox() => new TextBox { Multiline = true, ScrollBars = ScrollBars.Vertical, AcceptsReturn = true };
        protected override RepositoryItem CreateProperties() => new RepositoryItemMemoEdit();
        public new RepositoryItemMemoEdit Properties => (RepositoryItemMemoEdit)props;
    }

    // A text box with a strip of buttons; each raises ButtonClick with its EditorButton.
    public class ButtonEdit : TextEdit
    {
        readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Right, AutoSize = true, WrapContents = false, Padding = Padding.Empty, Margin = Padding.Empty };

        public ButtonEdit()
        {
            Controls.Add(strip);
            strip.BringToFront();
            Inner.BringToFront();
            BuildButtons();
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemButtonEdit();
        public new RepositoryItemButtonEdit Properties => (RepositoryItemButtonEdit)props;
        public event ButtonPressedEventHandler ButtonClick;
        protected virtual bool ShowsButtons => true;

        public void PerformClick(EditorButton b) => OnButtonClick(b);

        protected virtual void OnButtonClick(EditorButton b)
        {
            ButtonClick?.Invoke(this, new ButtonPressedEventArgs(b));
            Properties.RaiseButtonClick(this, b);
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Box == null) return;
            Box.Visible = Properties.TextEditStyle != TextEditStyles.HideTextEditor;
            if (Properties.TextEditStyle == TextEditStyles.DisableTextEditor) Box.ReadOnly = true;
            BuildButtons();
        }

        void BuildButtons()
        {
            if (strip == null || Box == null) return;
            strip.Controls.Clear();
            if (!ShowsButtons) return;
            bool fill = Properties.TextEditStyle == TextEditStyles.HideTextEditor;
            strip.Dock = fill ? DockStyle.Fill : DockStyle.Right;
            foreach (var b in Properties.Buttons.Where(x => x.Visible))
            {
                var eb = b;
                var btn = new Button { Text = b.Glyph, Image = b.Image, Enabled = b.Enabled, Margin = Padding.Empty, FlatStyle = FlatStyle.Flat, Height = Math.Max(18, Height) };
                btn.Width = b.Width > 0 ? b.Width : fill ? Math.Max(20, Width / Math.Max(1, Properties.Buttons.Count(x => x.Visible))) : 22;
                btn.Click += (s, e) => OnButtonClick(eb);
                strip.Controls.Add(btn);
            }
        }

        protected override void OnResize(EventArgs e) { base.OnResize(e); if (Properties.TextEditStyle == TextEditStyles.HideTextEditor) BuildButtons(); }
    }

    // A button edit whose Combo button (or the inner control) opens a popup.
    public class PopupBaseEdit : ButtonEdit
    {
        public event EventHandler Popup;
        public event CloseUpEventHandler CloseUp;
        protected override RepositoryItem CreateProperties() => new RepositoryItemPopupBase();
        public new RepositoryItemPopupBase Properties => (RepositoryItemPopupBase)props;

        protected void OnPopup() => Popup?.Invoke(this, EventArgs.Empty);

        protected void OnCloseUp()
        {
            var e = new CloseUpEventArgs(Text);
            CloseUp?.Invoke(this, e);
            Text = Convert.ToString(e.Value);
        }

        // Shows content in a borderless window under the editor; it closes when it loses focus, then CloseUp runs.
        protected void ShowDrop(Control content)
        {
            OnPopup();
            var drop = new Form { FormBorderStyle = FormBorderStyle.None, ShowInTaskbar = false, StartPosition = FormStartPosition.Manual, Font = Font };
            drop.Location = PointToScreen(new Point(0, Height));
            drop.ClientSize = content.Size;
            content.Location = Point.Empty;
            drop.Controls.Add(content);
            drop.Deactivate += (s, e) => drop.Close();
            drop.FormClosed += (s, e) => { drop.Controls.Remove(content); OnCloseUp(); };
            drop.Show(FindForm());
        }
    }

    public class PopupContainerControl : Panel, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class PopupContainerEdit : PopupBaseEdit
    {
        protected override RepositoryItem CreateProperties() => new RepositoryItemPopupContainerEdit();
        public new RepositoryItemPopupContainerEdit Properties => (RepositoryItemPopupContainerEdit)props;

        protected override void OnButtonClick(EditorButton b)
        {
            base.OnButtonClick(b);
            var c = Properties.PopupControl;
            if (c != null && Properties.Buttons.IndexOf(b) == 0) { c.Parent?.Controls.Remove(c); c.Visible = true; ShowDrop(c); }  // the first button, whatever its kind, opens it
        }
    }

    // A combo box; EditValue is the chosen (or typed) item.
    public class ComboBoxEdit : PopupBaseEdit
    {
        protected ComboBox Combo;

        public ComboBoxEdit()
        {
            Controls.Remove(Box);
            Combo = new ComboBox { DropDownStyle = ComboBoxStyle.DropDown };
            Host(Combo);
            Combo.TextChanged += (s, e) => { if (!silent) UserChanged(ItemValue()); OnTextChanged(e); };
            Combo.SelectedIndexChanged += (s, e) => { if (!silent) UserChanged(ItemValue()); OnSelectedIndexChanged(); };
            Combo.DropDown += (s, e) => OnPopup();
            FillItems();
            ApplyProperties();
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemComboBox();
        public new RepositoryItemComboBox Properties => (RepositoryItemComboBox)props;
        protected override bool ShowsButtons => false;
        public event EventHandler SelectedIndexChanged;
        public event EventHandler SelectedValueChanged;

        protected virtual IList ItemList => Properties.Items;
        protected virtual object ItemValue() => Combo.SelectedIndex >= 0 ? ItemList[Combo.SelectedIndex] : Combo.Text;
        protected virtual int IndexOfValue(object v) { for (int i = 0; i < ItemList.Count; i++) if (Equals(ItemList[i], v) || Equals(Convert.ToString(ItemList[i]), Convert.ToString(v))) return i; return -1; }

        void OnSelectedIndexChanged() { SelectedIndexChanged?.Invoke(this, EventArgs.Empty); SelectedValueChanged?.Invoke(this, EventArgs.Empty); }

        public int SelectedIndex
        {
            get => Combo.SelectedIndex;
            set { silent = true; try { Combo.SelectedIndex = value; } finally { silent = false; } var v = ItemValue(); if (!Equals(v, editValue)) { editValue = v; OnEditValueChanged(); } }
        }

        public override string Text
        {
            get => Combo == null ? base.Text : Combo.Text;
            set { if (Combo == null) { base.Text = value; return; } EditValue = value; }
        }

        protected override void ShowValue()
        {
            int i = IndexOfValue(editValue);
            Combo.SelectedIndex = i;
            if (i < 0) Combo.Text = Convert.ToString(editValue);
        }

        protected void FillItems()
        {
            if (Combo == null) return;
            silent = true;
            try
            {
                Combo.Items.Clear();
                foreach (var i in ItemList) Combo.Items.Add(i);
                Combo.SelectedIndex = IndexOfValue(editValue);
            }
            finally { silent = false; }
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Combo == null) return;
            Combo.Enabled = !props.ReadOnly;
            Combo.DropDownStyle = Properties.TextEditStyle == TextEditStyles.Standard ? ComboBoxStyle.DropDown : ComboBoxStyle.DropDownList;
            Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows);
            if (Combo.Items.Count != ItemList.Count || !ItemList.Cast<object>().SequenceEqual(Combo.Items.Cast<object>())) FillItems();
        }
    }

    // Items carry a description shown and a value given back as EditValue.
    public class ImageComboBoxEdit : ComboBoxEdit
    {
        protected override RepositoryItem CreateProperties() => new RepositoryItemImageComboBox();
        public new RepositoryItemImageComboBox Properties => (RepositoryItemImageComboBox)props;
        protected override IList ItemList => Properties.Items;
        /// <summary>
        /// Item images are not drawn here. DevExpress shows each item's image next to its
        /// description.
        /// </summary>
        protected override object ItemValue() => Combo.SelectedIndex >= 0 ? Properties.Items[Combo.SelectedIndex].Value : null;
        protected override int IndexOfValue(object v)
        {
            for (int i = 0; i < Properties.Items.Count; i++)
                if (Equals(Properties.Items[i].Value, v) || (v != null && Equals(Convert.ToString(Properties.Items[i].Value), Convert.ToString(v)))) return i;
            return -1;
        }
        protected override void ApplyProperties() { base.ApplyProperties(); if (Combo != null) Combo.DropDownStyle = ComboBoxStyle.DropDownList; }
    }

    // A read-only text of the ticked items' descriptions with a drop-down check list.
    public class CheckedComboBoxEdit : PopupBaseEdit
    {
        public CheckedComboBoxEdit()
        {
            Box.ReadOnly = true;
            Box.Click += (s, e) => Open();
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemCheckedComboBoxEdit();
        public new RepositoryItemCheckedComboBoxEdit Properties => (RepositoryItemCheckedComboBoxEdit)props;

        protected override void OnButtonClick(EditorButton b) { base.OnButtonClick(b); if (b.Kind == ButtonPredefines.Combo) Open(); }

        void Open()
        {
            var list = new CheckedListBox { CheckOnClick = true, Size = new Size(Math.Max(Width, 150), 18 * Math.Min(Math.Max(1, Properties.Items.Count), Math.Max(Properties.DropDownRows, 7)) + 6) };
            foreach (var i in Properties.Items) list.Items.Add(i.Description, i.CheckState == CheckState.Checked);
            list.ItemCheck += (s, e) => Properties.Items[e.Index].CheckState = e.NewValue;
            ShowDrop(list);
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Box == null || Properties.Items == null) return;
            var on = Properties.Items.Where(i => i.CheckState == CheckState.Checked).ToList();
            silent = true;
            try { Box.Text = string.Join(", ", on.Select(i => i.Description)); } finally { silent = false; }
            var v = on.Count == 0 ? null : string.Join(", ", on.Select(i => Convert.ToString(i.Value)));
            if (!Equals(v, editValue)) { editValue = v; OnEditValueChanged(); }
            Box.ReadOnly = true;
        }

        protected override void ShowValue()
        {
            var vals = Convert.ToString(editValue).Split(',').Select(x => x.Trim()).ToList();
            foreach (var i in Properties.Items) i.CheckState = vals.Contains(Convert.ToString(i.Value)) ? CheckState.Checked : CheckState.Unchecked;
        }

        public override string Text
        {
            get => Box == null ? base.Text : Box.Text;
            set { if (Box == null) { base.Text = value; return; } if (string.IsNullOrEmpty(value)) foreach (var i in Properties.Items) i.CheckState = CheckState.Unchecked; }
        }
    }

    // A date box: text shown with the display format, a drop-down month calendar; EditValue is a DateTime or null.
    public class DateEdit : PopupBaseEdit
    {
        public DateEdit()
        {
            Box.Leave += (s, e) => ParseText();
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemDateEdit();
        public new RepositoryItemDateEdit Properties => (RepositoryItemDateEdit)props;

        public DateTime DateTime
        {
            get => editValue is DateTime d ? d : DateTime.MinValue;
            set => EditValue = value;
        }

        /// <summary>
        /// With no display format, the date shows as dd.MM.yyyy in this stub. DevExpress would use
        /// the current culture's short date pattern.
        /// </summary>
        string Fmt => string.IsNullOrEmpty(props.DisplayFormat.FormatString) ? "dd.MM.yyyy" : props.DisplayFormat.FormatString;

        public override object EditValue
        {
            get => editValue;
            set { if (value is string s) value = string.IsNullOrWhiteSpace(s) ? null : (object)Convert.ToDateTime(s); if (value == DBNull.Value) value = null; base.EditValue = value; }
        }

        protected override void ShowValue() => Box.Text = editValue is DateTime d ? d.ToString(Fmt.Replace("{0:", "").Replace("}", "")) : "";

        public override string Text
        {
            get => Box == null ? base.Text : Box.Text;
            set { if (Box == null) { base.Text = value; return; } if (string.IsNullOrWhiteSpace(value)) EditValue = null; else if (DateTime.TryParse(value, out var d)) EditValue = d; }
        }

        void ParseText()
        {
            if (string.IsNullOrWhiteSpace(Box.Text)) UserChanged(null);
            else if (DateTime.TryParse(Box.Text, out var d)) UserChanged(d);
        }

        protected override void OnButtonClick(EditorButton b)
        {
            base.OnButtonClick(b);
            if (b.Kind != ButtonPredefines.Combo && b.Kind != ButtonPredefines.DropDown) return;
            var cal = new MonthCalendar { MaxSelectionCount = 1, Font = new Font(Font.FontFamily, 11) }; // Mono draws no days at small fonts
            if (editValue is DateTime d) cal.SetDate(d);
            cal.DateSelected += (s, e) => { var t = editValue is DateTime old ? old.TimeOfDay : TimeSpan.Zero; silent = true; try { editValue = e.Start.Date + t; ShowValue(); } finally { silent = false; } IsModified = true; OnEditValueChanged(); cal.FindForm()?.Close(); };
            ShowDrop(cal);
        }
    }

    // A number box over NumericUpDown; EditValue is a decimal.
    public class SpinEdit : BaseEdit
    {
        /// <summary>
        /// The range stays fixed here, and Properties is never read for limits, unlike DevExpress,
        /// where MinValue and MaxValue bound the value.
        /// </summary>
        readonly NumericUpDown num = new NumericUpDown { Minimum = -999999999, Maximum = 999999999, DecimalPlaces = 0 };

        public SpinEdit()
        {
            editValue = 0m;
            Host(num);
            num.ValueChanged += (s, e) => { if (!silent) UserChanged(num.Value); };
            num.TextChanged += (s, e) => OnTextChanged(e);
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemSpinEdit();
        public new RepositoryItemSpinEdit Properties => (RepositoryItemSpinEdit)props;

        public override object EditValue
        {
            get => editValue;
            set { var d = value == null || value == DBNull.Value || value as string == "" ? 0m : Convert.ToDecimal(value); if (d != Math.Floor(d)) num.DecimalPlaces = 2; base.EditValue = d; }
        }

        protected override void ShowValue() => num.Value = Math.Max(num.Minimum, Math.Min(num.Maximum, Convert.ToDecimal(editValue)));

        public override string Text { get => num.Text; set => EditValue = value; }
    }

    // A check box; EditValue is Checked or the item's ValueChecked/ValueUnchecked.
    public class CheckEdit : BaseEdit
    {
        readonly CheckBox box = new CheckBox();

        public CheckEdit()
        {
            editValue = false;
            Host(box);
            box.CheckedChanged += (s, e) => { if (!silent) UserChanged(box.Checked ? Properties.ValueChecked : Properties.ValueUnchecked); CheckedChanged?.Invoke(this, e); };
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemCheckEdit();
        public new RepositoryItemCheckEdit Properties => (RepositoryItemCheckEdit)props;
        public event EventHandler CheckedChanged;

        public bool Checked { get => box.Checked; set => EditValue = value ? Properties.ValueChecked : Properties.ValueUnchecked; }
        protected override void ShowValue() => box.Checked = Equals(editValue, Properties.ValueChecked) || Convert.ToString(editValue) == Convert.ToString(Properties.ValueChecked) || editValue is true;
        public override string Text { get => box.Text; set => box.Text = value; }
        protected override void ApplyProperties() { base.ApplyProperties(); if (!string.IsNullOrEmpty(Properties.Caption)) box.Text = Properties.Caption; box.Enabled = !props.ReadOnly; }
    }

    // Radio buttons laid out across the control, one per item; EditValue is the chosen item's Value.
    public class RadioGroup : BaseEdit
    {
        readonly Panel panel = new Panel();

        public RadioGroup()
        {
            Host(panel);
            panel.Resize += (s, e) => Arrange();
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemRadioGroup();
        public new RepositoryItemRadioGroup Properties => (RepositoryItemRadioGroup)props;
        public event EventHandler SelectedIndexChanged;

        public int SelectedIndex
        {
            get { for (int i = 0; i < Properties.Items.Count; i++) if (Equals(Properties.Items[i].Value, editValue) || editValue != null && Convert.ToString(Properties.Items[i].Value) == Convert.ToString(editValue)) return i; return -1; }
            set => EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value].Value : null;
        }

        public override object EditValue
        {
            get => editValue;
            set { int before = SelectedIndex; base.EditValue = value; if (SelectedIndex != before) SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
        }

        protected override void ShowValue()
        {
            int sel = SelectedIndex;
            for (int i = 0; i < panel.Controls.Count; i++) ((RadioButton)panel.Controls[i]).Checked = i == sel;
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (panel == null) return;
            panel.Controls.Clear();
            for (int i = 0; i < Properties.Items.Count; i++)
            {
                var item = Properties.Items[i];
                var rb = new RadioButton { Text = item.Description, AutoSize = false };
                rb.CheckedChanged += (s, e) =>
                {
                    if (silent || !rb.Checked) return;
                    UserChanged(item.Value);
                    SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
                };
                panel.Controls.Add(rb);
            }
            Arrange();
            silent = true; try { ShowValue(); } finally { silent = false; }
        }

        void Arrange()
        {
            int n = panel.Controls.Count;
            if (n == 0) return;
            int w = Math.Max(1, panel.ClientSize.Width / n);
            for (int i = 0; i < n; i++) panel.Controls[i].SetBounds(i * w, 0, w, panel.ClientSize.Height);
        }
    }

    public class ProgressBarControl : BaseEdit
    {
        protected readonly ProgressBar bar = new ProgressBar();

        public ProgressBarControl()
        {
            editValue = 0;
            Host(bar);
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemProgressBar();
        public new RepositoryItemProgressBar Properties => (RepositoryItemProgressBar)props;
        public int Position { get => Convert.ToInt32(editValue ?? 0); set => EditValue = value; }

        protected override void ShowValue()
        {
            int v = Convert.ToInt32(editValue ?? 0);
            bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, v));
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (bar == null) return;
            bar.Minimum = Properties.Minimum;
            bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum);
        }
    }

    public class MarqueeProgressBarControl : ProgressBarControl
    {
        public MarqueeProgressBarControl() { bar.Style = ProgressBarStyle.Marquee; }
        protected override RepositoryItem CreateProperties() => new RepositoryItemMarqueeProgressBar();
        public new RepositoryItemMarqueeProgressBar Properties => (RepositoryItemMarqueeProgressBar)props;
        protected override void ShowValue() { }
    }

    public class PictureEdit : BaseEdit
    {
        readonly PictureBox pic = new PictureBox { SizeMode = PictureBoxSizeMode.Zoom };
        public PictureEdit() { Host(pic); }
        protected override RepositoryItem CreateProperties() => new RepositoryItemPictureEdit();
        public new RepositoryItemPictureEdit Properties => (RepositoryItemPictureEdit)props;
        /// <summary>
        /// Only an Image value is shown, so a byte array gives an empty picture here. DevExpress
        /// PictureEdit also loads images from bytes.
        /// </summary>
        protected override void ShowValue() => pic.Image = editValue as Image;
    }

    // A drop-down list of the data source's DisplayMember; EditValue is the chosen row's ValueMember.
    public class GridLookUpEdit : PopupBaseEdit
    {
        /// <summary>
        /// The drop-down is a plain list of DisplayMember values, not the grid popup of DevExpress,
        /// so no other columns are shown.
        /// </summary>
        readonly ComboBox combo = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };

        public GridLookUpEdit()
        {
            Controls.Remove(Box);
            Host(combo);
            combo.SelectedIndexChanged += (s, e) => { if (!silent && combo.SelectedIndex >= 0) UserChanged(combo.SelectedValue); };
            combo.DropDown += (s, e) => OnPopup();
        }

        protected override RepositoryItem CreateProperties() => new RepositoryItemGridLookUpEdit();
        public new RepositoryItemGridLookUpEdit Properties => (RepositoryItemGridLookUpEdit)props;
        protected override bool ShowsButtons => false;
        public override string Text { get => combo.Text; set => base.Text = value; }

        protected override void ShowValue()
        {
            if (editValue == null || editValue == DBNull.Value) { combo.SelectedIndex = -1; return; }
            try { combo.SelectedValue = editValue; } catch (Exception) { combo.SelectedIndex = -1; }
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (combo == null || Equals(combo.DataSource, Properties.DataSource) && combo.ValueMember == (Properties.ValueMember ?? "")) return;
            silent = true;
            try
            {
                combo.DataSource = null;
                combo.DisplayMember = Properties.DisplayMember ?? "";
                combo.ValueMember = Properties.ValueMember ?? "";
                combo.DataSource = Properties.DataSource;
                ShowValue();
            }
            finally { silent = false; }
        }
    }

    public class LabelControl : Label
    {
        LabelAutoSizeMode mode;
        public LabelControl() { AutoSize = true; Appearance.Changed += () => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public LabelAutoSizeMode AutoSizeMode { get => mode; set { mode = value; AutoSize = value != LabelAutoSizeMode.None; } }
        /// <summary>
        /// The border style is stored but never drawn, unlike in DevExpress LabelControl.
        /// </summary>
        public new BorderStyles BorderStyle { get; set; }
    }

    public class SimpleButton : Button, ISupportInitialize
    {
        ImageLocation loc;
        ImageCollection images;
        int index = -1;

        public SimpleButton() { Appearance.Changed += () => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public SuperToolTip SuperTip { get; set; }
        public string ToolTip { get; set; }
        /// <summary>
        /// ButtonStyle, ToolTip and SuperTip have no effect in this stub. DevExpress uses them to
        /// draw the border and show hints.
        /// </summary>
        public BorderStyles ButtonStyle { get; set; }
        public new ImageCollection ImageList { get => images; set { images = value; ShowImage(); } }
        public new int ImageIndex { get => index; set { index = value; ShowImage(); } }
        void ShowImage() { if (images != null && images.Get(index) != null) Image = images.Get(index); }

        public ImageLocation ImageLocation
        {
            get => loc;
            set
            {
                loc = value;
                // Only MiddleLeft, MiddleRight and TopCenter are mapped. Every other location,
                // including the bottom and corner ones, centers the image, where DevExpress places
                // it as named.
                ImageAlign = value == ImageLocation.MiddleLeft ? ContentAlignment.MiddleLeft : value == ImageLocation.MiddleRight ? ContentAlignment.MiddleRight : value == ImageLocation.TopCenter ? ContentAlignment.TopCenter : ContentAlignment.MiddleCenter;
                TextImageRelation = value == ImageLocation.TopCenter ? TextImageRelation.ImageAboveText : value == ImageLocation.MiddleRight ? TextImageRelation.TextBeforeImage : TextImageRelation.ImageBeforeText;
            }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class GroupControl : GroupBox, ISupportInitialize
    {
        public GroupControl() { Appearance.Changed += () => { if (!Appearance.BackColor.IsEmpty) BackColor = Appearance.BackColor; }; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>
        /// AppearanceCaption and CaptionImage are never applied, and only BackColor is taken from
        /// Appearance. DevExpress uses them to style the caption and draw an image in it.
        /// </summary>
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public Image CaptionImage { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ListBoxControl : ListBox, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ImageListBoxItemCollection
    {
        readonly ListBox.ObjectCollection items;
        internal ImageListBoxItemCollection(ListBox.ObjectCollection items) { this.items = items; }
        public int Count => items.Count;
        public object this[int index] => items[index];
        /// <summary>
        /// imageIndex is ignored, so no item images are shown. DevExpress draws the image from its
        /// image list beside the item.
        /// </summary>
        public int Add(object value, int imageIndex) => items.Add(value);
        public void RemoveAt(int index) => items.RemoveAt(index);
        public void Clear() => items.Clear();
    }

    public class ImageListBoxControl : ListBoxControl
    {
        public ImageListBoxControl() { Items = new ImageListBoxItemCollection(base.Items); }
        /// <summary>
        /// This has no effect here. DevExpress uses it to choose how hot-tracked items are
        /// highlighted.
        /// </summary>
        public HighlightStyle HighlightedItemStyle { get; set; }
        public new ImageListBoxItemCollection Items { get; }
        public int ItemCount => base.Items.Count;
    }
}
