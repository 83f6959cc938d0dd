// Stand-in for the SpiceLogic HTML editor control WinFormHtmlEditor: a multi-line TextBox holding the HTML, under two tool strips.
using System;
using System.Drawing;
using System.Net;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace SpiceLogic.HtmlEditorControl.Domain.BOs
{
    public enum ScrollBarVisibility { BothScrollBarsVisible }
}

namespace SpiceLogic.HtmlEditorControl.FrameworkExtensions.SpellCheck.NetSpell.Spelling
{
    public enum SuggestionEnum { PhoneticNearMiss }
}

namespace SpiceLogic.WinHTMLEditor.WinForm
{
    using SpiceLogic.HtmlEditorControl.Domain.BOs;
    using SpiceLogic.HtmlEditorControl.FrameworkExtensions.SpellCheck.NetSpell.Spelling;

    public class WinFormHtmlEditor : UserControl
    {
        /// <summary>
        /// The HTML is edited as raw source in a plain text box, where the real control edits a
        /// rendered document.
        /// </summary>
        private readonly TextBox editor = new TextBox { Multiline = true, AcceptsReturn = true, AcceptsTab = true, Dock = DockStyle.Fill, ScrollBars = ScrollBars.Both, WordWrap = false };
        private ScrollBarVisibility scrollBarSetting = ScrollBarVisibility.BothScrollBarsVisible;

        public ToolStrip Toolbar1 { get; } = new ToolStrip { Dock = DockStyle.Top };
        public ToolStrip Toolbar2 { get; } = new ToolStrip { Dock = DockStyle.Top };
        public ToolStrip ToolbarFooter { get; } = new ToolStrip { Dock = DockStyle.Bottom };
        public EditorContent Content { get; }
        public ToolbarItemOverrider ToolbarItemOverrider { get; } = new ToolbarItemOverrider();
        /// <summary>
        /// Options and SpellCheckOptions only hold what is assigned and nothing here reads them. So
        /// there is no spell checking, FTP upload or footer tag navigator as the real editor
        /// offers.
        /// </summary>
        public EditorOptions Options { get; } = new EditorOptions();
        public SpellCheckOptions SpellCheckOptions { get; } = new SpellCheckOptions();

        public bool AllowWebInEditorNavigationInPreview { get; set; }
        public string BackgroundImagePath { get; set; } = "";
        public string BaseUrl { get; set; } = "";
        public string BodyStyle { get; set; } = "";
        public string Charset { get; set; } = "unicode";
        public string DocumentCSSFilePath { get; set; } = "";
        public string DocumentTitle { get; set; } = "";
        public bool z__ignore { get; set; }

        public WinFormHtmlEditor()
        {
            Content = new EditorContent(editor);
            Toolbar1.Items.Add(ToolbarItemOverrider.ToolbarItems.Image);
            Controls.Add(editor);
            Controls.Add(Toolbar2);
            Controls.Add(Toolbar1);
            Controls.Add(ToolbarFooter);
            ActiveControl = editor;
        }

        /// <summary>The HTML inside the body: the text box's text.</summary>
        public string BodyHtml
        {
            get => editor.Text;
            set => editor.Text = value ?? "";
        }

        /// <summary>The whole document (the designer sets it); keeps what stands inside its body tag.</summary>
        public string DocumentHtml
        {
            set
            {
                Match m = Regex.Match(value ?? "", @"<body[^>]*>(.*)</body>", RegexOptions.IgnoreCase | RegexOptions.Singleline);
                BodyHtml = m.Success ? m.Groups[1].Value : value;
            }
        }

        public Color BodyColor { get => editor.BackColor; set => editor.BackColor = value; }
        public new Color DefaultForeColor { get => editor.ForeColor; set => editor.ForeColor = value; }
        public ContextMenuStrip EditorContextMenuStrip { get => editor.ContextMenuStrip; set => editor.ContextMenuStrip = value; }

        public ContextMenuStrip ToolbarContextMenuStrip
        {
            get => Toolbar1.ContextMenuStrip;
            set => Toolbar1.ContextMenuStrip = Toolbar2.ContextMenuStrip = value;
        }

        public ScrollBarVisibility ScrollBarSetting
        {
            get => scrollBarSetting;
            set { scrollBarSetting = value; editor.ScrollBars = ScrollBars.Both; }
        }
    }

    /// <summary>Inserts at the caret, replacing the selection.</summary>
    public class EditorContent
    {
        private readonly TextBox editor;
        internal EditorContent(TextBox editor) { this.editor = editor; }

        public void InsertText(string text) => InsertHtml(WebUtility.HtmlEncode(text ?? ""), false);

        public void InsertHtml(string html, bool selectInserted)
        {
            int start = editor.SelectionStart;
            editor.SelectedText = html ?? "";
            if (selectInserted) editor.Select(start, (html ?? "").Length);
        }
    }

    public class ToolbarItemOverrider
    {
        public ToolbarItems ToolbarItems { get; } = new ToolbarItems();
    }

    public class ToolbarItems
    {
        /// <summary>The tool bar's image button (the program hides it and adds images itself).</summary>
        public ToolStripButton Image { get; } = new ToolStripButton("Resim");
    }

    public class EditorOptions
    {
        public bool ConvertFileUrlsToLocalPaths { get; set; }
        public Font FooterTagNavigatorFont { get; set; }
        public Color FooterTagNavigatorTextColor { get; set; }
        public FtpSettings FTPSettingsForRemoteResources { get; } = new FtpSettings();
        public string YouTubeVideoIFrameDefaultCSS { get; set; }
    }

    public class FtpSettings
    {
        public string Host { get; set; }
        public string Password { get; set; }
        public string RemoteFolderPath { get; set; }
        public string UrlOfTheRemoteFolderPath { get; set; }
        public string UserName { get; set; }
    }

    public class SpellCheckOptions
    {
        public string DictionaryFilePath { get; set; }
        public SuggestionEnum SuggestionMode { get; set; }
        public string WaitAlertMessage { get; set; }
    }
}
