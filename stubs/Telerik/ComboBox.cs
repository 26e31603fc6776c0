// Stand-in for Telerik.Web.UI: RadComboBox and its items. Renders a plain <select name="UniqueID"> (or a list of
// check boxes when CheckBoxes is set); the posted value selects the item; items and selection are kept in view
// state; data binding fills the items; AutoPostBack posts on change and raises SelectedIndexChanged.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Linq;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    public enum RadComboBoxFilter { None, Contains, StartsWith }
    public enum RadComboBoxSort { None, Ascending, Descending }
    public enum RadComboBoxExpandDirection { Up, Down }

    public class RadComboBoxItem : ControlItem
    {
        public RadComboBoxItem() { }
        public RadComboBoxItem(string text) { Text = text; }
        public RadComboBoxItem(string text, string value) { Text = text; Value = value; }
        public bool IsSeparator { get => Flag("IsSeparator", false); set => ViewState["IsSeparator"] = value; }
        public bool Checked { get => Flag("Checked", false); set => ViewState["Checked"] = value; }
        public RadComboBox ComboBoxParent => Owner as RadComboBox;
    }

    public class RadComboBoxItemCollection : ControlItemCollection<RadComboBoxItem>
    {
        public RadComboBoxItemCollection(Control owner) : base(owner) { }
        public void Add(string text) => Add(new RadComboBoxItem(text));
    }

    public class RadComboBoxSelectedIndexChangedEventArgs : EventArgs
    {
        public RadComboBoxSelectedIndexChangedEventArgs(string text, string oldText, string value, string oldValue)
        { Text = text; OldText = oldText; Value = value; OldValue = oldValue; }
        public string Text { get; }
        public string OldText { get; }
        public string Value { get; }
        public string OldValue { get; }
    }

    public delegate void RadComboBoxSelectedIndexChangedEventHandler(object sender, RadComboBoxSelectedIndexChangedEventArgs e);

    [ParseChildren(true), PersistChildren(false)]
    [ValidationProperty("Text")]
    public class RadComboBox : ControlItemContainer, IPostBackDataHandler, IItemOwner
    {
        private readonly RadComboBoxItemCollection items;
        private string pendingValue;
        private RadComboBoxItem oldItem;
        public RadComboBox() { items = new RadComboBoxItemCollection(this); }

        [PersistenceMode(PersistenceMode.InnerProperty)] public RadComboBoxItemCollection Items => items;
        public bool AutoPostBack { get; set; }
        public bool CheckBoxes { get; set; }
        public bool AppendDataBoundItems { get; set; }
        public string DataTextField { get; set; } = "";
        public string DataValueField { get; set; } = "";
        public string EmptyMessage { get; set; } = "";
        public RadComboBoxSort Sort { get; set; }
        // Client-side behaviour only: kept as settings.
        public Unit MaxHeight { get; set; }
        public Unit DropDownWidth { get; set; }
        public bool AllowCustomText { get; set; }
        public bool MarkFirstMatch { get; set; }
        public RadComboBoxFilter Filter { get; set; }
        public bool NoWrap { get; set; }
        public string DropDownCssClass { get; set; }
        public bool EnableScreenBoundaryDetection { get; set; }
        public RadComboBoxExpandDirection ExpandDirection { get; set; }
        public string OnClientSelectedIndexChanging { get; set; }
        public string OnClientSelectedIndexChanged { get; set; }
        public string OnClientDropDownClosing { get; set; }
        public string OnClientFocus { get; set; }
        public string OnClientItemsRequested { get; set; }

        public event RadComboBoxSelectedIndexChangedEventHandler SelectedIndexChanged;

        public int SelectedIndex
        {
            get
            {
                var i = items.ToList().FindIndex(x => x.Selected);
                if (i < 0 && !CheckBoxes && EmptyMessage.Length == 0) i = items.ToList().FindIndex(x => x.Visible && !x.IsSeparator);
                return i;
            }
            set { Select(value >= 0 && value < items.Count ? items[value] : null); }
        }
        public RadComboBoxItem SelectedItem => SelectedIndex >= 0 ? items[SelectedIndex] : null;
        public string SelectedValue
        {
            get => SelectedItem?.Value ?? pendingValue ?? "";
            set
            {
                var item = items.FindItemByValue(value ?? "");
                Select(item);
                pendingValue = item == null && !string.IsNullOrEmpty(value) ? value : null;
            }
        }
        /// <summary>
        /// This Text is read-only: it is the selected item's text, or empty when nothing is
        /// selected. In Telerik's RadComboBox, Text is settable and holds the input's content,
        /// which with AllowCustomText can be typed text that matches no item.
        /// </summary>
        public string Text => SelectedItem?.Text ?? "";
        public IList<RadComboBoxItem> CheckedItems => items.Where(i => i.Checked).ToList();
        public RadComboBoxItem FindItemByText(string text) => items.FindItemByText(text);
        public RadComboBoxItem FindItemByText(string text, bool ignoreCase) => items.FindItemByText(text, ignoreCase);
        public RadComboBoxItem FindItemByValue(string value) => items.FindItemByValue(value);
        public RadComboBoxItem FindItemByValue(string value, bool ignoreCase) => items.FindItemByValue(value, ignoreCase);
        public void ClearSelection() => Select(null);
        public void SortItems()
        {
            int dir = Sort == RadComboBoxSort.Descending ? -1 : 1;
            items.Sort((a, b) => dir * string.Compare(a.Text, b.Text, StringComparison.CurrentCulture));
        }
        int IItemOwner.IndexOf(ControlItem item) => item is RadComboBoxItem c ? items.IndexOf(c) : -1;

        private void Select(RadComboBoxItem item) { foreach (var i in items) i.Selected = ReferenceEquals(i, item); }

        protected override void PerformDataBinding(IEnumerable data)
        {
            if (data == null) return;
            if (!AppendDataBoundItems) items.Clear();
            foreach (var row in data)
            {
                var text = DataTextField.Length > 0 ? Convert.ToString(DataBinder.GetPropertyValue(row, DataTextField)) : Convert.ToString(row);
                var value = DataValueField.Length > 0 ? Convert.ToString(DataBinder.GetPropertyValue(row, DataValueField)) : text;
                items.Add(new RadComboBoxItem(text, value) { DataItem = row });
            }
            if (pendingValue != null) SelectedValue = pendingValue;
        }

        protected override object SaveViewState() => new Pair(base.SaveViewState(), items.SaveState());
        protected override void LoadViewState(object savedState)
        {
            if (!(savedState is Pair p)) { base.LoadViewState(savedState); return; }
            base.LoadViewState(p.First);
            items.LoadState(p.Second);
        }

        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            if (CheckBoxes && Page != null) Page.RegisterRequiresPostBack(this);
        }

        public bool LoadPostData(string postDataKey, NameValueCollection postCollection)
        {
            if (!IsEnabled) return false;
            if (CheckBoxes)
            {
                var values = postCollection.GetValues(postDataKey) ?? new string[0];
                bool changed = false;
                foreach (var i in items)
                {
                    bool c = values.Contains(i.Value.Length > 0 ? i.Value : i.Text);
                    changed |= c != i.Checked;
                    i.Checked = c;
                }
                return changed;
            }
            var posted = postCollection[postDataKey];
            if (posted == null) return false;
            oldItem = SelectedItem;
            var item = items.FirstOrDefault(i => i.Value.Length > 0 && i.Value == posted) ?? items.FirstOrDefault(i => i.Value.Length == 0 && i.Text == posted);
            Select(item);
            return !ReferenceEquals(item, oldItem);
        }

        public void RaisePostDataChangedEvent()
        {
            if (!AutoPostBack || CheckBoxes) return;
            if (CausesValidation) Page.Validate(ValidationGroup);
            var now = SelectedItem;
            SelectedIndexChanged?.Invoke(this, new RadComboBoxSelectedIndexChangedEventArgs(now?.Text ?? "", oldItem?.Text ?? "", now?.Value ?? "", oldItem?.Value ?? ""));
        }

        /// <summary>
        /// Renders a plain select, or a div of labelled check boxes when CheckBoxes is set, with no
        /// client script. Telerik's RadComboBox instead renders a div holding an input and a
        /// drop-down list driven by client script. The posted field is therefore named UniqueID and
        /// carries an option's Value, or its Text when Value is empty, and LoadPostData matches it
        /// the same way.
        /// </summary>
        protected override HtmlTextWriterTag TagKey => CheckBoxes ? HtmlTextWriterTag.Div : HtmlTextWriterTag.Select;

        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (CheckBoxes) return;
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            if (AutoPostBack && Page != null)
                w.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(this, ""));
        }

        protected override void RenderContents(HtmlTextWriter w)
        {
            var selected = SelectedItem;
            // EmptyMessage is shown as a first option that is empty-valued and selected, whereas
            // Telerik shows it as placeholder text in the input. Posting that option back selects
            // no item, because LoadPostData matches an empty value only to an item whose Value and
            // Text are both empty.
            if (!CheckBoxes && selected == null && EmptyMessage.Length > 0)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Value, "");
                w.AddAttribute(HtmlTextWriterAttribute.Selected, "selected");
                w.RenderBeginTag(HtmlTextWriterTag.Option);
                w.WriteEncodedText(EmptyMessage);
                w.RenderEndTag();
            }
            foreach (var i in items.Where(x => x.Visible))
            {
                var value = i.Value.Length > 0 ? i.Value : i.Text;
                i.AddItemAttributes(w);
                if (CheckBoxes)
                {
                    w.RenderBeginTag(HtmlTextWriterTag.Label);
                    w.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox");
                    w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
                    w.AddAttribute(HtmlTextWriterAttribute.Value, value);
                    if (i.Checked) w.AddAttribute(HtmlTextWriterAttribute.Checked, "checked");
                    if (!i.Enabled || !IsEnabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                    w.RenderBeginTag(HtmlTextWriterTag.Input);
                    w.RenderEndTag();
                    w.WriteEncodedText(i.Text);
                    w.RenderEndTag();
                    w.Write("<br />");
                    continue;
                }
                w.AddAttribute(HtmlTextWriterAttribute.Value, value);
                if (ReferenceEquals(i, selected)) w.AddAttribute(HtmlTextWriterAttribute.Selected, "selected");
                if (!i.Enabled || i.IsSeparator) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                w.RenderBeginTag(HtmlTextWriterTag.Option);
                w.WriteEncodedText(i.Text);
                w.RenderEndTag();
            }
        }
    }
}
