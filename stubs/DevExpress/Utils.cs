// Stand-in for DevExpress Utils: appearance, format, tooltip, image collection and wait dialog types over plain WinForms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.IO;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum WordWrap { Default, Wrap, NoWrap }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum DefaultBoolean { True, False, Default }
    public enum ToolTipIconType { None, Application, Asterisk, Error, Exclamation, Hand, Information, Question, Warning, WindowsLogo }

    public class AppearanceOptions
    {
        public bool UseBackColor { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseImage { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public class TextOptions
    {
        public HorzAlignment HAlignment { get; set; }
        public WordWrap WordWrap { get; set; }
    }

    // Holds styling; Changed lets the owning control take over font and colours.
    public class AppearanceObject
    {
        Color backColor, foreColor;
        Font font;
        internal event Action Changed;
        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();
        public Color BackColor { get => backColor; set { backColor = value; Options.UseBackColor = true; Changed?.Invoke(); } }
        public Color ForeColor { get => foreColor; set { foreColor = value; Options.UseForeColor = true; Changed?.Invoke(); } }
        public Font Font { get => font; set { font = value; Options.UseFont = true; Changed?.Invoke(); } }
        public Color BackColor2 { get; set; }
        /// <summary>
        /// Unlike the BackColor, ForeColor and Font setters, these leave Options and Changed alone.
        /// In DevExpress, setting BorderColor or Image also turns on UseBorderColor or UseImage.
        /// </summary>
        public Color BorderColor { get; set; }
        public Image Image { get; set; }
        public LinearGradientMode GradientMode { get; set; }

        internal void ApplyTo(Control c)
        {
            if (font != null) c.Font = font;
            if (!foreColor.IsEmpty) c.ForeColor = foreColor;
            if (!backColor.IsEmpty) c.BackColor = backColor;
        }
    }

    public class SerializableAppearanceObject : AppearanceObject { }

    public class FormatInfo
    {
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; } = "";

        internal string Format(object v)
        {
            if (v == null || v == DBNull.Value) return "";
            // FormatType is never read, so a FormatString applies even when FormatType is None,
            // where DevExpress leaves the value unformatted.
            if (FormatString.Length > 0 && v is IFormattable f)
            {
                string fs = FormatString.Contains("{") ? null : FormatString;
                return fs != null ? f.ToString(fs, CultureInfo.CurrentCulture) : string.Format(FormatString, v);
            }
            return Convert.ToString(v);
        }
    }

    public class KeyShortcut
    {
        /// <summary>
        /// The key is dropped here, whereas DevExpress's KeyShortcut keeps it as its Key.
        /// </summary>
        public KeyShortcut(Keys key) { }
    }

    public class ToolTipItem
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public Image Image { get; set; }
        public string Text { get; set; }
        public int LeftIndent { get; set; }
    }

    public class ToolTipTitleItem : ToolTipItem { }

    public class SuperToolTip
    {
        public List<ToolTipItem> Items { get; } = new List<ToolTipItem>();
        internal string Text => string.Join(Environment.NewLine, Items.ConvertAll(i => i.Text));
    }

    // Images of a collection as ImageStream carries them; made from a PNG strip by its converter.
    [TypeConverter(typeof(ImageCollectionStreamerConverter))]
    [Serializable]
    public class ImageCollectionStreamer
    {
        [NonSerialized] internal List<Image> Images = new List<Image>();
    }

    public class ImageCollectionStreamerConverter : TypeConverter
    {
        public override bool CanConvertFrom(ITypeDescriptorContext context, Type sourceType) => sourceType == typeof(byte[]) || base.CanConvertFrom(context, sourceType);

        public override object ConvertFrom(ITypeDescriptorContext context, CultureInfo culture, object value)
        {
            if (!(value is byte[] bytes)) return base.ConvertFrom(context, culture, value);
            var s = new ImageCollectionStreamer();
            using (var strip = new Bitmap(new MemoryStream(bytes)))
            {
                int size = strip.Height;
                for (int x = 0; size > 0 && x + size <= strip.Width; x += size)
                    s.Images.Add(strip.Clone(new Rectangle(x, 0, size, size), strip.PixelFormat));
            }
            return s;
        }
    }

    public class ImageCollectionImages : List<Image>
    {
        readonly Dictionary<int, string> keys = new Dictionary<int, string>();
        /// <summary>
        /// Names are stored, but nothing in this stub reads them back; DevExpress lets an image be
        /// found by its key name.
        /// </summary>
        public void SetKeyName(int index, string name) => keys[index] = name;
    }

    public class ImageCollection : Component, ISupportInitialize
    {
        public ImageCollection() { }
        public ImageCollection(IContainer container) { container?.Add(this); }
        public Size ImageSize { get; set; } = new Size(16, 16);
        public ImageCollectionImages Images { get; } = new ImageCollectionImages();
        public ImageCollectionStreamer ImageStream
        {
            get { var s = new ImageCollectionStreamer(); s.Images.AddRange(Images); return s; }
            set { Images.Clear(); if (value != null) Images.AddRange(value.Images); }
        }
        internal Image Get(int index) => index >= 0 && index < Images.Count ? Images[index] : null;
        public void BeginInit() { }
        public void EndInit() { }
    }

    // A small window with a caption and a message, shown until disposed.
    public class WaitDialogForm : Form
    {
        public WaitDialogForm(string caption, string title)
        {
            Text = title;
            FormBorderStyle = FormBorderStyle.FixedToolWindow;
            StartPosition = FormStartPosition.CenterScreen;
            Size = new Size(260, 90);
            ShowInTaskbar = false;
            Controls.Add(new Label { Text = caption, Dock = DockStyle.Fill, TextAlign = ContentAlignment.MiddleCenter });
            Show();
            Refresh();
        }
    }
}

namespace DevExpress.Utils.Menu
{
    internal static class Placeholder { }
}
