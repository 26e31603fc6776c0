// Stand-in for Telerik.Web.UI: input controls as plain HTML form fields whose posted values come back to the
// server: RadTextBox, RadButton, RadDatePicker/RadTimePicker, RadEditor (a textarea), RadListBox, RadColorPicker,
// RadSearchBox, RadAutoCompleteBox, RadUpload/RadAsyncUpload (posted files saved to TargetFolder) and RadBarcode
// (a QR code PNG drawn with the QRCoder package).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    /// <summary>Base of the single-field inputs: a named form field whose posted text is the value.</summary>
    public abstract class RadInputField : RadWebControl, IPostBackDataHandler
    {
        protected RadInputField() : base(HtmlTextWriterTag.Input) { }
        public bool AutoPostBack { get; set; }
        public bool CausesValidation { get; set; }
        public string ValidationGroup { get; set; } = "";
        protected abstract string PostedText { get; set; }
        protected virtual string InputType => "text";
        protected virtual void OnChanged() { }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            var v = post[postDataKey];
            if (v == null || !IsEnabled || v == PostedText) return false;
            PostedText = v;
            return true;
        }
        public void RaisePostDataChangedEvent()
        {
            if (AutoPostBack && CausesValidation) Page.Validate(ValidationGroup);
            OnChanged();
        }
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            w.AddAttribute(HtmlTextWriterAttribute.Type, InputType);
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Value, PostedText);
            if (AutoPostBack && Page != null) w.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(this, ""));
        }
    }

    public class InputClientEvents
    {
        public string OnValueChanged { get; set; }
        public string OnKeyPress { get; set; }
        public string OnLoad { get; set; }
        public string OnFocus { get; set; }
        public string OnBlur { get; set; }
    }

    [ValidationProperty("Text"), ParseChildren(true), PersistChildren(false)]
    public class RadTextBox : RadInputField
    {
        public string Text { get => (string)ViewState["Text"] ?? ""; set => ViewState["Text"] = value; }
        public string EmptyMessage { get; set; } = "";
        public int MaxLength { get; set; }
        public TextBoxMode TextMode { get; set; }
        public bool ReadOnly { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public InputClientEvents ClientEvents { get; } = new InputClientEvents();
        public event EventHandler TextChanged;
        protected override string PostedText { get => Text; set => Text = value; }
        /// <summary>
        /// TextMode MultiLine still renders a single-line input here, since only Password changes
        /// the type, unlike Telerik's RadTextBox, which renders a textarea in multi-line mode.
        /// </summary>
        protected override string InputType => TextMode == TextBoxMode.Password ? "password" : "text";
        protected override void OnChanged() => TextChanged?.Invoke(this, EventArgs.Empty);
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (EmptyMessage.Length > 0) w.AddAttribute("placeholder", EmptyMessage);
            if (MaxLength > 0) w.AddAttribute(HtmlTextWriterAttribute.Maxlength, MaxLength.ToString(CultureInfo.InvariantCulture));
            if (ReadOnly) w.AddAttribute(HtmlTextWriterAttribute.ReadOnly, "readonly");
        }
    }

    // ---- buttons ----
    public class RadButtonIcon
    {
        public string PrimaryIconCssClass { get; set; }
        public string PrimaryIconUrl { get; set; }
        public bool ShowPrimaryIcon { get; set; } = true;
    }

    /// <summary>A submit button that raises Click (and Command) when it posts the form.</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadButton : RadWebControl, IPostBackEventHandler, IButtonControl
    {
        public RadButton() : base(HtmlTextWriterTag.Input) { }
        public string Text { get => (string)ViewState["Text"] ?? ""; set => ViewState["Text"] = value; }
        public bool AutoPostBack { get; set; } = true;
        public bool CausesValidation { get; set; } = true;
        public string ValidationGroup { get; set; } = "";
        public string CommandName { get; set; } = "";
        public string CommandArgument { get; set; } = "";
        public string PostBackUrl { get; set; } = "";
        public string NavigateUrl { get; set; } = "";
        public string OnClientClicked { get; set; }
        public string OnClientClicking { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadButtonIcon Icon { get; } = new RadButtonIcon();
        public event EventHandler Click;
        public event CommandEventHandler Command;
        public void RaisePostBackEvent(string eventArgument)
        {
            if (CausesValidation) Page.Validate(ValidationGroup);
            Click?.Invoke(this, EventArgs.Empty);
            var args = new CommandEventArgs(CommandName, CommandArgument);
            Command?.Invoke(this, args);
            RaiseBubbleEvent(this, args);
        }
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            w.AddAttribute(HtmlTextWriterAttribute.Type, AutoPostBack ? "submit" : "button");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Value, Text);
            if (NavigateUrl.Length > 0) w.AddAttribute(HtmlTextWriterAttribute.Onclick, "window.location=" + HttpUtility.JavaScriptStringEncode(ResolveClientUrl(NavigateUrl), true) + ";return false;");
        }
    }

    // ---- date and time ----
    [ParseChildren(true), PersistChildren(false)]
    public class RadDateInput : RadWebControl
    {
        public string DateFormat { get; set; }
        public string DisplayDateFormat { get; set; }
        public string EmptyMessage { get; set; }
        internal void AddInputAttributes(HtmlTextWriter w) { foreach (string k in Attributes.Keys) w.AddAttribute(k, Attributes[k]); }
    }

    /// <summary>A date field (HTML date input); DbSelectedDate is the posted date or null.</summary>
    [ParseChildren(true), PersistChildren(false), ValidationProperty("DbSelectedDate")]
    public class RadDatePicker : RadWebControl, IPostBackDataHandler, INamingContainer
    {
        public RadDatePicker() : base(HtmlTextWriterTag.Span) { Controls.Add(DateInput); }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadDateInput DateInput { get; } = new RadDateInput { ID = "dateInput" };
        public DateTime? SelectedDate { get => ViewState["Date"] as DateTime?; set => ViewState["Date"] = value; }
        public object DbSelectedDate { get => SelectedDate; set => SelectedDate = value == null || value is DBNull || (value is string s && s.Length == 0) ? (DateTime?)null : Convert.ToDateTime(value, CultureInfo.CurrentCulture); }
        public DateTime MinDate { get; set; } = new DateTime(1980, 1, 1);
        public DateTime MaxDate { get; set; } = new DateTime(2099, 12, 31);
        public bool AutoPostBack { get; set; }
        protected virtual string InputType => "date";
        protected virtual string Format => "yyyy-MM-dd";
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            var v = post[postDataKey];
            if (v == null || !IsEnabled) return false;
            DateTime? d = null;
            // The parsed date is stored without comparing it to MinDate or MaxDate, unlike
            // Telerik's picker, which does not accept a date outside that range.
            if (DateTime.TryParseExact(v, Format, CultureInfo.InvariantCulture, DateTimeStyles.None, out var x) || DateTime.TryParse(v, CultureInfo.CurrentCulture, DateTimeStyles.None, out x)) d = x;
            if (d == SelectedDate) return false;
            SelectedDate = d;
            return true;
        }
        /// <summary>
        /// No SelectedDateChanged event exists or is raised in this stub, even when LoadPostData
        /// reports a new date, unlike Telerik's RadDatePicker, which raises SelectedDateChanged on
        /// such a postback.
        /// </summary>
        public void RaisePostDataChangedEvent() { }
        protected override void RenderContents(HtmlTextWriter w)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Id, DateInput.ClientID);
            w.AddAttribute(HtmlTextWriterAttribute.Type, InputType);
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Value, SelectedDate?.ToString(Format, CultureInfo.InvariantCulture) ?? "");
            if (!IsEnabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
            if (AutoPostBack && Page != null) w.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(this, ""));
            DateInput.AddInputAttributes(w);
            w.RenderBeginTag(HtmlTextWriterTag.Input);
            w.RenderEndTag();
        }
    }

    public class RadDateTimePicker : RadDatePicker
    {
        protected override string InputType => "datetime-local";
        protected override string Format => "yyyy-MM-ddTHH:mm";
    }

    public class RadTimePicker : RadDateTimePicker
    {
        protected override string InputType => "time";
        protected override string Format => "HH:mm";
    }

    // ---- editor ----
    public enum EditorNewLineModes { Br, P, Div }
    public enum EditorToolbarMode { Default, PageTop, ShowOnFocus, Floating, RibbonBar, RibbonBarFloating, RibbonBarPageTop, RibbonBarShowOnFocus }
    [Flags] public enum EditorStripFormattingOptions { None = 0, NoneSupressCleanMessage = 1, MSWord = 2, MSWordNoFonts = 4, MSWordRemoveAll = 8, Css = 16, Font = 32, Span = 64, ConvertWordLists = 128, AllExceptNewLines = 256, All = 512 }
    [Flags] public enum EditModes { Design = 1, Html = 2, Preview = 4, All = 7 }

    public class EditorCssFile
    {
        public EditorCssFile() { }
        public EditorCssFile(string value) { Value = value; }
        public string Value { get; set; }
    }

    /// <summary>Css files of the editor's content area; markup gives them as a comma separated list.</summary>
    [TypeConverter(typeof(EditorCssFileCollectionConverter))]
    public class EditorCssFileCollection : List<EditorCssFile> { }
    public class EditorCssFileCollectionConverter : TypeConverter
    {
        public override bool CanConvertFrom(ITypeDescriptorContext c, Type t) => t == typeof(string) || base.CanConvertFrom(c, t);
        public override object ConvertFrom(ITypeDescriptorContext c, CultureInfo culture, object value)
        {
            if (!(value is string s)) return base.ConvertFrom(c, culture, value);
            var l = new EditorCssFileCollection();
            l.AddRange(s.Split(',').Select(x => x.Trim()).Where(x => x.Length > 0).Select(x => new EditorCssFile(x)));
            return l;
        }
    }

    /// <summary>HTML editor as a textarea: Content is the posted markup.</summary>
    [ValidationProperty("Content"), ParseChildren(true), PersistChildren(false)]
    public class RadEditor : RadWebControl, IPostBackDataHandler
    {
        private EditorCssFileCollection cssFiles = new EditorCssFileCollection();
        public RadEditor() : base(HtmlTextWriterTag.Textarea) { }
        public string Content { get => (string)ViewState["Content"] ?? ""; set => ViewState["Content"] = value; }
        /// <summary>
        /// Text returns the same markup as Content in this stub, unlike Telerik's RadEditor, where
        /// Text gives the content with its HTML tags stripped.
        /// </summary>
        public string Text => Content;
        public EditorCssFileCollection CssFiles { get => cssFiles; set => cssFiles = value ?? new EditorCssFileCollection(); }
        public string ToolsFile { get; set; }
        public EditorNewLineModes NewLineMode { get; set; }
        public EditorStripFormattingOptions StripFormattingOnPaste { get; set; }
        public EditorToolbarMode ToolbarMode { get; set; }
        public EditModes EditModes { get; set; } = EditModes.All;
        public bool AutoResizeHeight { get; set; }
        public bool EnableResize { get; set; } = true;
        public string OnClientLoad { get; set; }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            var v = post[postDataKey];
            if (v == null || !IsEnabled) return false;
            Content = v;
            return false;
        }
        public void RaisePostDataChangedEvent() { }
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Rows, "10");
        }
        protected override void RenderContents(HtmlTextWriter w) => w.WriteEncodedText(Content);
    }

    // ---- list box ----
    public enum ListBoxSelectionMode { Single, Multiple }
    public enum RadListBoxSort { None, Ascending, Descending }

    public class RadListBoxItem : ControlItem
    {
        public RadListBoxItem() { }
        public RadListBoxItem(string text) { Text = text; }
        public RadListBoxItem(string text, string value) { Text = text; Value = value; }
        public bool Checked { get => Flag("Checked", false); set => ViewState["Checked"] = value; }
    }
    public class RadListBoxItemCollection : ControlItemCollection<RadListBoxItem>
    {
        public RadListBoxItemCollection(Control owner) : base(owner) { }
    }

    /// <summary>A list of items rendered as check boxes (CheckBoxes) or a select list; the posted form fills
    /// Checked / Selected. Sort orders the items by text before rendering.</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadListBox : ControlItemContainer, IPostBackDataHandler, IItemOwner
    {
        public RadListBox() { Items = new RadListBoxItemCollection(this); }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadListBoxItemCollection Items { get; }
        public ListBoxSelectionMode SelectionMode { get; set; }
        public RadListBoxSort Sort { get; set; }
        public bool CheckBoxes { get; set; }
        public bool AutoPostBack { get; set; }
        public string OnClientMouseOver { get; set; }
        public string OnClientMouseOut { get; set; }
        public string OnClientSelectedIndexChanged { get; set; }
        public event EventHandler SelectedIndexChanged;
        public RadListBoxItem FindItemByValue(string value) => Items.FindItemByValue(value);
        public RadListBoxItem FindItemByText(string text) => Items.FindItemByText(text);
        public IList<RadListBoxItem> CheckedItems => Items.Where(i => i.Checked).ToList();
        public IList<RadListBoxItem> SelectedItems => Items.Where(i => i.Selected).ToList();
        public RadListBoxItem SelectedItem => Items.FirstOrDefault(i => i.Selected);
        public int SelectedIndex => Items.IndexOf(SelectedItem);
        public string SelectedValue => SelectedItem?.Value ?? "";
        public void SortItems() { int d = Sort == RadListBoxSort.Descending ? -1 : 1; Items.Sort((a, b) => d * string.Compare(a.Text, b.Text, StringComparison.CurrentCulture)); }
        public void ClearSelection() { foreach (var i in Items) i.Selected = false; }
        int IItemOwner.IndexOf(ControlItem item) => item is RadListBoxItem l ? Items.IndexOf(l) : -1;

        protected override object SaveViewState() => new Pair(base.SaveViewState(), Items.SaveState());
        protected override void LoadViewState(object savedState)
        {
            if (!(savedState is Pair p)) { base.LoadViewState(savedState); return; }
            base.LoadViewState(p.First);
            Items.LoadState(p.Second);
        }
        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            if (Sort != RadListBoxSort.None) SortItems();
            Page?.RegisterRequiresPostBack(this); // an empty selection posts nothing
        }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            if (!IsEnabled) return false;
            var values = new HashSet<string>(post.GetValues(postDataKey) ?? new string[0]);
            bool changed = false;
            foreach (var i in Items.Where(x => x.Visible && x.Enabled))
            {
                bool on = values.Contains(i.Value.Length > 0 ? i.Value : i.Text);
                if (CheckBoxes) { changed |= on != i.Checked; i.Checked = on; }
                else { changed |= on != i.Selected; i.Selected = on; }
            }
            return changed;
        }
        public void RaisePostDataChangedEvent()
        {
            if (!AutoPostBack) return;
            if (CausesValidation) Page.Validate(ValidationGroup);
            SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
        }
        protected override void RenderContents(HtmlTextWriter w)
        {
            string post = AutoPostBack && Page != null ? Page.ClientScript.GetPostBackEventReference(this, "") : null;
            if (!CheckBoxes)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
                w.AddAttribute(HtmlTextWriterAttribute.Size, Math.Max(2, Items.Count).ToString(CultureInfo.InvariantCulture));
                if (SelectionMode == ListBoxSelectionMode.Multiple) w.AddAttribute(HtmlTextWriterAttribute.Multiple, "multiple");
                if (!IsEnabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                if (post != null) w.AddAttribute(HtmlTextWriterAttribute.Onchange, post);
                w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%");
                w.RenderBeginTag(HtmlTextWriterTag.Select);
            }
            foreach (var i in Items.Where(x => x.Visible))
            {
                var value = i.Value.Length > 0 ? i.Value : i.Text;
                i.AddItemAttributes(w);
                if (!CheckBoxes)
                {
                    w.AddAttribute(HtmlTextWriterAttribute.Value, value);
                    if (i.Selected) w.AddAttribute(HtmlTextWriterAttribute.Selected, "selected");
                    if (!i.Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                    w.RenderBeginTag(HtmlTextWriterTag.Option);
                    w.WriteEncodedText(i.Text);
                    w.RenderEndTag();
                    continue;
                }
                w.RenderBeginTag(HtmlTextWriterTag.Label);
                w.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox");
                w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
                w.AddAttribute(HtmlTextWriterAttribute.Value, value);
                if (i.Checked) w.AddAttribute(HtmlTextWriterAttribute.Checked, "checked");
                if (!i.Enabled || !IsEnabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                if (post != null) w.AddAttribute(HtmlTextWriterAttribute.Onclick, post);
                w.RenderBeginTag(HtmlTextWriterTag.Input);
                w.RenderEndTag();
                if (i.ImageUrl.Length > 0)
                {
                    w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(i.ImageUrl));
                    w.AddAttribute(HtmlTextWriterAttribute.Alt, "");
                    w.RenderBeginTag(HtmlTextWriterTag.Img);
                    w.RenderEndTag();
                }
                w.WriteEncodedText(i.Text);
                w.RenderEndTag();
                w.Write("<br />");
            }
            if (!CheckBoxes) w.RenderEndTag();
        }
    }

    // ---- color picker ----
    public enum ColorPreset { None, Default, Standard, Grayscale, Web216, ReallyWebSafe, Office, Apex, Aspect, Civic, Concourse, Equity, Flow, Foundry, Median, Metro, Module, Opulent, Oriel, Origin, Paper, Solstice, Technic, Trek, Urban, Verve, Custom }

    /// <summary>A colour field (HTML color input); SelectedColor is the posted colour.</summary>
    public class RadColorPicker : RadInputField
    {
        public Color SelectedColor { get => ViewState["Color"] is Color c ? c : Color.Empty; set => ViewState["Color"] = value; }
        public ColorPreset Preset { get; set; } = ColorPreset.Default;
        public bool EnableCustomColor { get; set; }
        public bool ShowIcon { get; set; }
        protected override string InputType => "color";
        protected override string PostedText
        {
            get => SelectedColor.IsEmpty ? "#000000" : "#" + SelectedColor.R.ToString("x2") + SelectedColor.G.ToString("x2") + SelectedColor.B.ToString("x2");
            set { try { SelectedColor = ColorTranslator.FromHtml(value); } catch (Exception) { } }
        }
    }

    // ---- search and auto-complete ----
    public enum SearchBoxFilter { StartsWith, Contains }
    public enum RadAutoCompleteInputType { Token, Text }
    public enum RadAutoCompleteSelectionMode { Single, Multiple }

    /// <summary>A text field with the bound rows offered as a native suggestion list (datalist).</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadSearchBox : RadInputField
    {
        public string Text { get => (string)ViewState["Text"] ?? ""; set => ViewState["Text"] = value; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public SearchBox.DropDownSettings DropDownSettings { get; } = new SearchBox.DropDownSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)] public SearchBox.SearchContext SearchContext { get; } = new SearchBox.SearchContext();
        public object DataSource { get; set; }
        public string DataTextField { get; set; } = "";
        public string DataValueField { get; set; } = "";
        [TypeConverter(typeof(StringArrayConverter))] public string[] DataKeyNames { get; set; } = new string[0];
        public int MaxResultCount { get; set; } = 100;
        public SearchBoxFilter Filter { get; set; }
        public bool ShowSearchButton { get; set; } = true;
        public bool ShowLoadingIcon { get; set; } = true;
        public bool EnableAutoComplete { get; set; } = true;
        public string OnClientSearch { get; set; }
        public string EmptyMessage { get; set; } = "";
        protected override string PostedText { get => Text; set => Text = value; }
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (DataSource != null) w.AddAttribute("list", ClientID + "_list");
            if (EmptyMessage.Length > 0) w.AddAttribute("placeholder", EmptyMessage);
        }
        protected override void Render(HtmlTextWriter w)
        {
            base.Render(w);
            if (DataSource == null) return;
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_list");
            w.RenderBeginTag("datalist");
            var rows = DataSource is System.Data.DataTable t ? t.DefaultView : DataSource as IEnumerable;
            // Every bound row is listed, up to MaxResultCount, without applying Filter or the
            // typed text, unlike Telerik's search box, which offers only the rows that match what
            // the user typed.
            foreach (var row in (rows ?? new object[0]).Cast<object>().Take(MaxResultCount))
            {
                w.AddAttribute(HtmlTextWriterAttribute.Value, Convert.ToString(DataTextField.Length > 0 ? DataBinder.GetPropertyValue(row, DataTextField) : row, CultureInfo.CurrentCulture));
                w.RenderBeginTag(HtmlTextWriterTag.Option);
                w.RenderEndTag();
            }
            w.RenderEndTag();
        }
    }

    public class AutoCompleteBoxEntry
    {
        public AutoCompleteBoxEntry() { }
        public AutoCompleteBoxEntry(string text, string value) { Text = text; Value = value; }
        public string Text { get; set; } = "";
        public string Value { get; set; } = "";
    }
    public class AutoCompleteBoxEntryCollection : List<AutoCompleteBoxEntry> { }
    public class AutoCompleteTextSettings { public RadAutoCompleteSelectionMode SelectionMode { get; set; } }

    /// <summary>Holds the chosen entry: its text in a text field and its value in a hidden field, both posted back
    /// (Telerik fills them from a client-side search; the stand-in takes them as posted).</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadAutoCompleteBox : RadWebControl, IPostBackDataHandler
    {
        public RadAutoCompleteBox() : base(HtmlTextWriterTag.Span) { }
        public AutoCompleteBoxEntryCollection Entries { get; } = new AutoCompleteBoxEntryCollection();
        [PersistenceMode(PersistenceMode.InnerProperty)] public AutoCompleteTextSettings TextSettings { get; } = new AutoCompleteTextSettings();
        [TemplateContainer(typeof(AutoCompleteBox.DropDownItem)), PersistenceMode(PersistenceMode.InnerProperty), Browsable(false)] public ITemplate DropDownItemTemplate { get; set; }
        public string DataTextField { get; set; } = "";
        public string DataValueField { get; set; } = "";
        public object DataSource { get; set; }
        public bool AllowCustomEntry { get; set; } = true;
        public Unit DropDownWidth { get; set; }
        public RadAutoCompleteInputType InputType { get; set; }
        public int MaxResultCount { get; set; }
        public bool ShowLoadingIcon { get; set; } = true;
        public string OnClientLoad { get; set; }
        public string Text => string.Join(";", Entries.Select(e => e.Text));
        protected override object SaveViewState() => new Pair(base.SaveViewState(), Entries.Select(e => new Pair(e.Text, e.Value)).ToArray());
        protected override void LoadViewState(object savedState)
        {
            var p = (Pair)savedState;
            base.LoadViewState(p.First);
            Entries.Clear();
            Entries.AddRange(((Pair[])p.Second).Select(x => new AutoCompleteBoxEntry((string)x.First, (string)x.Second)));
        }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            var text = post[postDataKey];
            if (text == null || !IsEnabled) return false;
            var value = post[postDataKey + "$Value"] ?? "";
            Entries.Clear();
            if (text.Trim().Length > 0 && (AllowCustomEntry || value.Length > 0)) Entries.Add(new AutoCompleteBoxEntry(text.Trim(), value));
            return false;
        }
        public void RaisePostDataChangedEvent() { }
        protected override void RenderContents(HtmlTextWriter w)
        {
            var e = Entries.FirstOrDefault();
            w.AddAttribute(HtmlTextWriterAttribute.Type, "text");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Value, e?.Text ?? "");
            if (!IsEnabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
            w.RenderBeginTag(HtmlTextWriterTag.Input);
            w.RenderEndTag();
            w.AddAttribute(HtmlTextWriterAttribute.Type, "hidden");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID + "$Value");
            w.AddAttribute(HtmlTextWriterAttribute.Value, e?.Value ?? "");
            w.RenderBeginTag(HtmlTextWriterTag.Input);
            w.RenderEndTag();
        }
    }

    // ---- uploads ----
    public enum ControlObjectsVisibility { None = 0, CheckBoxes = 1, RemoveButtons = 2, ClearButtons = 4, AddButton = 8, DeleteButton = 16, Default = 14, All = 31 }
    public class AsyncUploadStrings { public string Select { get; set; } = "Select"; public string Remove { get; set; } = "Remove"; public string Cancel { get; set; } = "Cancel"; }

    /// <summary>File input(s); the posted files with an allowed extension are saved to TargetFolder.</summary>
    public abstract class RadUploadBase : RadWebControl, IPostBackDataHandler
    {
        protected RadUploadBase() : base(HtmlTextWriterTag.Span) { }
        public string TargetFolder { get; set; } = "";
        public string[] AllowedFileExtensions { get; set; } = new string[0];
        public int MaxFileInputsCount { get; set; }
        public bool OverwriteExistingFiles { get; set; }
        public string OnClientFileSelected { get; set; }
        /// <summary>
        /// The stub lists HttpPostedFile objects here, while Telerik's upload controls expose their
        /// files as UploadedFile objects in an UploadedFileCollection.
        /// </summary>
        public IList<HttpPostedFile> UploadedFiles { get; } = new List<HttpPostedFile>();
        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            if (Page?.Form != null) Page.Form.Enctype = "multipart/form-data";
            Page?.RegisterRequiresPostBack(this);
        }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            // Files are read only from this postback's request, unlike Telerik's RadAsyncUpload,
            // which sends them ahead of the postback to a temporary folder.
            var files = Page.Request.Files;
            for (int i = 0; i < files.Count; i++)
            {
                if (files.GetKey(i) != UniqueID) continue;
                var f = files[i];
                var name = Path.GetFileName(f.FileName ?? "");
                if (name.Length == 0 || f.ContentLength == 0) continue;
                if (AllowedFileExtensions.Length > 0 && !AllowedFileExtensions.Any(x => name.EndsWith(x, StringComparison.OrdinalIgnoreCase))) continue;
                UploadedFiles.Add(f);
                if (TargetFolder.Length == 0) continue;
                var path = Path.Combine(Page.MapPath(TargetFolder), name);
                if (!File.Exists(path) || OverwriteExistingFiles) f.SaveAs(path);
            }
            return false;
        }
        public void RaisePostDataChangedEvent() { }
        protected override void RenderContents(HtmlTextWriter w)
        {
            for (int i = 0; i < Math.Max(1, Math.Min(MaxFileInputsCount, 5)); i++)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Type, "file");
                w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
                if (AllowedFileExtensions.Length > 0) w.AddAttribute("accept", string.Join(",", AllowedFileExtensions));
                if (!IsEnabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                w.RenderBeginTag(HtmlTextWriterTag.Input);
                w.RenderEndTag();
            }
        }
    }

    public class RadUpload : RadUploadBase
    {
        public ControlObjectsVisibility ControlObjectsVisibility { get; set; } = ControlObjectsVisibility.Default;
    }

    public class RadAsyncUpload : RadUploadBase
    {
        [PersistenceMode(PersistenceMode.InnerProperty)] public AsyncUploadStrings Localization { get; } = new AsyncUploadStrings();
        public TimeSpan TemporaryFileExpiration { get; set; } = TimeSpan.FromHours(4);
        public string OnClientFileUploaded { get; set; }
        public string OnClientFileUploadFailed { get; set; }
        public string OnClientFileUploadRemoved { get; set; }
    }

    // ---- barcode ----
    public enum BarcodeType { QRCode, Code128, Code39, EAN13 }
    public enum BarcodeOutputType { SVG_VML, EmbeddedPNG }

    /// <summary>Draws Text as a QR code (QRCoder package), embedded as a PNG image.</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadBarcode : RadWebControl
    {
        public RadBarcode() : base(HtmlTextWriterTag.Img) { }
        public string Text { get => (string)ViewState["Text"] ?? ""; set => ViewState["Text"] = value; }
        public BarcodeType Type { get; set; }
        public BarcodeOutputType OutputType { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public Barcode.QRCodeSettings QRCodeSettings { get; } = new Barcode.QRCodeSettings();
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            var s = QRCodeSettings;
            // Type and OutputType are ignored, so a QR code PNG is drawn for every barcode type,
            // unlike Telerik's RadBarcode, which also draws linear codes such as Code128 and
            // EAN13.
            var ecc = (QRCoder.QRCodeGenerator.ECCLevel)s.ErrorCorrectionLevel;
            using (var gen = new QRCoder.QRCodeGenerator())
            using (var data = gen.CreateQrCode(Text, ecc, false, false, QRCoder.QRCodeGenerator.EciMode.Default, s.Version > 0 ? s.Version : -1))
                w.AddAttribute(HtmlTextWriterAttribute.Src, "data:image/png;base64," + Convert.ToBase64String(new QRCoder.PngByteQRCode(data).GetGraphic(Math.Max(1, s.DotSize))));
            w.AddAttribute(HtmlTextWriterAttribute.Alt, Text);
        }
    }
}

namespace Telerik.Web.UI.Barcode
{
    public class QRCodeSettings
    {
        public int Version { get; set; }
        public int DotSize { get; set; } = 4;
        public Modes.ErrorCorrectionLevel ErrorCorrectionLevel { get; set; } = Modes.ErrorCorrectionLevel.M;
        public Modes.CodeMode Mode { get; set; } = Modes.CodeMode.Byte;
    }
}

namespace Telerik.Web.UI.Barcode.Modes
{
    // Same order as QRCoder's ECCLevel (L, M, Q, H).
    public enum ErrorCorrectionLevel { L, M, Q, H }
    public enum CodeMode { Numeric, Alphanumeric, Byte, Kanji }
}

namespace Telerik.Web.UI.SearchBox
{
    public class DropDownSettings
    {
        public Unit Height { get; set; }
        public Unit Width { get; set; }
        public string CssClass { get; set; }
        [TemplateContainer(typeof(DropDownItem)), PersistenceMode(PersistenceMode.InnerProperty), System.ComponentModel.Browsable(false)] public ITemplate ItemTemplate { get; set; }
    }
    public class SearchContext { public bool ShowDefaultItem { get; set; } = true; }
    /// <summary>Template container of a suggestion row.</summary>
    public class DropDownItem : Control, INamingContainer, IDataItemContainer
    {
        public object DataItem { get; set; }
        public int DataItemIndex { get; set; }
        public int DisplayIndex => DataItemIndex;
    }
}

namespace Telerik.Web.UI.AutoCompleteBox
{
    /// <summary>Template container of a suggestion row.</summary>
    public class DropDownItem : Control, INamingContainer, IDataItemContainer
    {
        public object DataItem { get; set; }
        public int DataItemIndex { get; set; }
        public int DisplayIndex => DataItemIndex;
    }
}
