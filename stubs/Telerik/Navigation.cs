// Stand-in for Telerik.Web.UI: RadMenu, RadTabStrip / RadMultiPage / RadPageView and RadTreeView, as plain HTML.
// Menu items render as nested lists of links that post back and raise ItemClick (templated items render their
// template's controls); tabs post back to select themselves and the linked page view; tree nodes render as
// radio buttons whose posted value selects the node. Items keep their state in the owner's view state.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Globalization;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    public enum ExpandDirection { Auto, Up, Down, Left, Right }
    public enum ItemFlow { Vertical, Horizontal }
    public enum TabStripOrientation { HorizontalTop, HorizontalBottom, VerticalLeft, VerticalRight }

    public class RadMenuItemGroupSettings
    {
        public int OffsetX { get; set; }
        public int OffsetY { get; set; }
        public ExpandDirection ExpandDirection { get; set; }
        public ItemFlow Flow { get; set; }
        public string Width { get; set; }
        public string Height { get; set; }
    }

    [ParseChildren(true), PersistChildren(false)]
    public class RadMenuItem : ControlItem
    {
        public RadMenuItem() { Items = new RadMenuItemCollection(this); }
        public RadMenuItem(string text) : this() { Text = text; }
        public RadMenuItem(string text, string navigateUrl) : this() { Text = text; NavigateUrl = navigateUrl; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadMenuItemCollection Items { get; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadMenuItemGroupSettings GroupSettings { get; } = new RadMenuItemGroupSettings();
        [TemplateContainer(typeof(RadMenuItem)), PersistenceMode(PersistenceMode.InnerProperty), Browsable(false)] public ITemplate ItemTemplate { get; set; }
        public string NavigateUrl { get => (string)ViewState["NavigateUrl"] ?? ""; set => ViewState["NavigateUrl"] = value; }
        public string Target { get; set; }
        public bool PostBack { get => Flag("PostBack", true); set => ViewState["PostBack"] = value; }
        public bool IsSeparator { get => Flag("IsSeparator", false); set => ViewState["IsSeparator"] = value; }
        public string FocusedCssClass { get; set; }
        /// <summary>
        /// These image URLs and FocusedCssClass are stored but never rendered here; Telerik's menu
        /// swaps them in on the client as the item is hovered, expanded, clicked, selected or
        /// focused.
        /// </summary>
        public string HoveredImageUrl { get; set; }
        public string ExpandedImageUrl { get; set; }
        public string ClickedImageUrl { get; set; }
        public string SelectedImageUrl { get; set; }
        public RadMenu Menu => Owner is RadMenuItem p ? p.Menu : Owner as RadMenu;
        internal bool TemplateCreated;
        internal override object SaveChildren() => Items.SaveState();
        internal override void LoadChildren(object state) => Items.LoadState(state);
    }

    public class RadMenuItemCollection : ControlItemCollection<RadMenuItem>
    {
        public RadMenuItemCollection(Control owner) : base(owner) { }
    }

    public class RadMenuEventArgs : EventArgs
    {
        public RadMenuEventArgs(RadMenuItem item) { Item = item; }
        public RadMenuItem Item { get; }
    }
    public delegate void RadMenuEventHandler(object sender, RadMenuEventArgs e);

    [ParseChildren(true), PersistChildren(false)]
    public class RadMenu : ControlItemContainer, INamingContainer, IPostBackEventHandler, IItemOwner
    {
        public RadMenu() { Items = new RadMenuItemCollection(this); }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadMenuItemCollection Items { get; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public AnimationSettings ExpandAnimation { get; } = new AnimationSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)] public AnimationSettings CollapseAnimation { get; } = new AnimationSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadMenuItemGroupSettings DefaultGroupSettings { get; } = new RadMenuItemGroupSettings();
        public bool ClickToOpen { get; set; }
        public bool EnableImagePreloading { get; set; }
        public bool EnableScreenBoundaryDetection { get; set; } = true;
        public int ExpandDelay { get; set; }
        public int CollapseDelay { get; set; }
        public ItemFlow Flow { get; set; } = ItemFlow.Horizontal;
        public string OnClientItemClicking { get; set; }
        public string OnClientItemClicked { get; set; }
        public string OnClientMouseOver { get; set; }
        public event RadMenuEventHandler ItemClick;

        public IList<RadMenuItem> GetAllItems() { var l = new List<RadMenuItem>(); Walk(Items, l); return l; }
        private static void Walk(RadMenuItemCollection items, List<RadMenuItem> l) { foreach (var i in items) { l.Add(i); Walk(i.Items, l); } }
        public RadMenuItem FindItemByText(string text) => GetAllItems().FirstOrDefault(i => i.Text == text);
        public RadMenuItem FindItemByText(string text, bool ignoreCase) => GetAllItems().FirstOrDefault(i => string.Equals(i.Text, text, ignoreCase ? StringComparison.OrdinalIgnoreCase : StringComparison.Ordinal));
        public RadMenuItem FindItemByValue(string value) => GetAllItems().FirstOrDefault(i => i.Value == value);
        int IItemOwner.IndexOf(ControlItem item) => item is RadMenuItem m ? Items.IndexOf(m) : -1;

        // Templated items hold their template's controls, so they join the control tree.
        protected override void OnInit(EventArgs e) { base.OnInit(e); CreateTemplates(); }
        protected override void OnPreRender(EventArgs e) { CreateTemplates(); base.OnPreRender(e); }
        private void CreateTemplates()
        {
            foreach (var i in GetAllItems().Where(x => x.ItemTemplate != null && !x.TemplateCreated))
            {
                i.TemplateCreated = true;
                i.ItemTemplate.InstantiateIn(i);
                Controls.Add(i);
            }
        }

        protected override object SaveViewState() => new Pair(base.SaveViewState(), Items.SaveState());
        protected override void LoadViewState(object savedState)
        {
            if (!(savedState is Pair p)) { base.LoadViewState(savedState); return; }
            base.LoadViewState(p.First);
            Items.LoadState(p.Second);
        }

        public void RaisePostBackEvent(string eventArgument)
        {
            RadMenuItem item = null;
            var items = Items;
            foreach (var part in (eventArgument ?? "").Split(':'))
            {
                if (!int.TryParse(part, NumberStyles.Integer, CultureInfo.InvariantCulture, out var n) || n < 0 || n >= items.Count) return;
                item = items[n];
                items = item.Items;
            }
            if (item == null || !item.Enabled) return;
            if (CausesValidation) Page.Validate();
            ItemClick?.Invoke(this, new RadMenuEventArgs(item));
        }

        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (CssClass.Length == 0) w.AddAttribute(HtmlTextWriterAttribute.Class, RadWebControl.SkinCss("RadMenu", Skin));
        }

        protected override void RenderContents(HtmlTextWriter w) => RenderGroup(w, Items, "", "rmRootGroup");

        /// <summary>
        /// Child groups are written inline, and no script is emitted to expand or collapse them, so
        /// ClickToOpen, the delays, the animations and the group settings have no effect. Telerik's
        /// menu keeps child groups hidden until an item is hovered or clicked.
        /// </summary>
        private void RenderGroup(HtmlTextWriter w, RadMenuItemCollection items, string path, string css)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Class, css);
            w.RenderBeginTag(HtmlTextWriterTag.Ul);
            for (int n = 0; n < items.Count; n++)
            {
                var i = items[n];
                if (!i.Visible) continue;
                var p = path + n.ToString(CultureInfo.InvariantCulture);
                i.AddItemAttributes(w);
                w.RenderBeginTag(HtmlTextWriterTag.Li);
                if (i.ItemTemplate != null) i.RenderTemplate(w);
                else if (!i.IsSeparator)
                {
                    if (i.Enabled && i.NavigateUrl.Length > 0) w.AddAttribute(HtmlTextWriterAttribute.Href, ResolveClientUrl(i.NavigateUrl));
                    else if (i.Enabled && i.PostBack && Page != null) w.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(this, p));
                    if (!string.IsNullOrEmpty(i.Target)) w.AddAttribute(HtmlTextWriterAttribute.Target, i.Target);
                    w.AddAttribute(HtmlTextWriterAttribute.Class, i.Enabled ? "rmLink" : "rmLink rmDisabled");
                    w.RenderBeginTag(HtmlTextWriterTag.A);
                    if (i.ImageUrl.Length > 0)
                    {
                        w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(i.ImageUrl));
                        w.AddAttribute(HtmlTextWriterAttribute.Alt, "");
                        w.RenderBeginTag(HtmlTextWriterTag.Img);
                        w.RenderEndTag();
                    }
                    w.AddAttribute(HtmlTextWriterAttribute.Class, "rmText");
                    w.RenderBeginTag(HtmlTextWriterTag.Span);
                    w.WriteEncodedText(i.Text);
                    w.RenderEndTag();
                    w.RenderEndTag();
                }
                if (i.Items.Count > 0) RenderGroup(w, i.Items, p + ":", "rmGroup");
                w.RenderEndTag();
            }
            w.RenderEndTag();
        }
    }

    // ---- tabs and page views ----
    public class RadTab : ControlItem
    {
        public RadTab() { }
        public RadTab(string text) { Text = text; }
        public RadTab(string text, string value) { Text = text; Value = value; }
        public string PageViewID { get => (string)ViewState["PageViewID"] ?? ""; set => ViewState["PageViewID"] = value; }
        public string NavigateUrl { get => (string)ViewState["NavigateUrl"] ?? ""; set => ViewState["NavigateUrl"] = value; }
    }

    public class RadTabCollection : ControlItemCollection<RadTab>
    {
        public RadTabCollection(Control owner) : base(owner) { }
    }

    [ParseChildren(true), PersistChildren(false)]
    public class RadTabStrip : ControlItemContainer, IPostBackEventHandler, IItemOwner
    {
        public RadTabStrip() { Tabs = new RadTabCollection(this); }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadTabCollection Tabs { get; }
        public string MultiPageID { get; set; } = "";
        public TabStripOrientation Orientation { get; set; }
        public bool AutoPostBack { get; set; }
        public int SelectedIndex { get => ViewState["SelectedIndex"] is int i ? i : Tabs.ToList().FindIndex(t => t.Selected); set => ViewState["SelectedIndex"] = value; }
        public RadTab SelectedTab => SelectedIndex >= 0 && SelectedIndex < Tabs.Count ? Tabs[SelectedIndex] : null;
        public RadTab FindTabByText(string text) => Tabs.FindItemByText(text);
        public RadTab FindTabByValue(string value) => Tabs.FindItemByValue(value);
        int IItemOwner.IndexOf(ControlItem item) => item is RadTab t ? Tabs.IndexOf(t) : -1;
        public RadMultiPage MultiPage => MultiPageID.Length == 0 ? null : (NamingContainer?.FindControl(MultiPageID) ?? Page?.FindControl(MultiPageID)) as RadMultiPage;

        protected override object SaveViewState() => new Pair(base.SaveViewState(), Tabs.SaveState());
        protected override void LoadViewState(object savedState)
        {
            if (!(savedState is Pair p)) { base.LoadViewState(savedState); return; }
            base.LoadViewState(p.First);
            Tabs.LoadState(p.Second);
        }

        /// <summary>A tab was clicked: select it and show its page view.</summary>
        public void RaisePostBackEvent(string eventArgument)
        {
            if (!int.TryParse(eventArgument, NumberStyles.Integer, CultureInfo.InvariantCulture, out var n) || n < 0 || n >= Tabs.Count || !Tabs[n].Enabled) return;
            if (CausesValidation) Page.Validate(ValidationGroup);
            // A click only changes the selection here; no TabClick event is raised, unlike
            // Telerik's tab strip.
            SelectedIndex = n;
            var mp = MultiPage;
            if (mp != null)
            {
                var view = Tabs[n].PageViewID.Length > 0 ? mp.PageViews.FindIndex(v => v.ID == Tabs[n].PageViewID) : n;
                if (view >= 0) mp.SelectedIndex = view;
            }
        }

        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (CssClass.Length == 0) w.AddAttribute(HtmlTextWriterAttribute.Class, RadWebControl.SkinCss("RadTabStrip", Skin));
        }

        protected override void RenderContents(HtmlTextWriter w)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Class, "rtsUL");
            w.RenderBeginTag(HtmlTextWriterTag.Ul);
            int sel = SelectedIndex;
            for (int n = 0; n < Tabs.Count; n++)
            {
                var t = Tabs[n];
                if (!t.Visible) continue;
                t.AddItemAttributes(w);
                w.RenderBeginTag(HtmlTextWriterTag.Li);
                // Every enabled, unselected tab links to a postback whatever AutoPostBack says,
                // whereas Telerik switches tabs on the client unless AutoPostBack is set.
                if (t.Enabled && n != sel)
                    w.AddAttribute(HtmlTextWriterAttribute.Href, t.NavigateUrl.Length > 0 ? ResolveClientUrl(t.NavigateUrl) : Page.ClientScript.GetPostBackClientHyperlink(this, n.ToString(CultureInfo.InvariantCulture)));
                w.AddAttribute(HtmlTextWriterAttribute.Class, n == sel ? "rtsLink rtsSelected" : t.Enabled ? "rtsLink" : "rtsLink rtsDisabled");
                w.RenderBeginTag(HtmlTextWriterTag.A);
                w.WriteEncodedText(t.Text);
                w.RenderEndTag();
                w.RenderEndTag();
            }
            w.RenderEndTag();
        }
    }

    /// <summary>Holds RadPageViews; all are rendered (form fields of every view post back), the unselected hidden.</summary>
    [ParseChildren(false), PersistChildren(true)]
    public class RadMultiPage : RadWebControl
    {
        public RadMultiPage() : base(HtmlTextWriterTag.Div) { }
        public List<RadPageView> PageViews => Controls.OfType<RadPageView>().ToList();
        public int SelectedIndex
        {
            get => ViewState["SelectedIndex"] is int i ? i : PageViews.FindIndex(v => v.SelectedFlag);
            set => ViewState["SelectedIndex"] = value;
        }
        internal RadPageView SelectedPageView { get { var v = PageViews; int i = SelectedIndex; return i >= 0 && i < v.Count ? v[i] : null; } }
        protected override void RenderContents(HtmlTextWriter w)
        {
            var sel = SelectedPageView;
            foreach (Control c in Controls)
            {
                if (c is RadPageView v && v != sel) v.Hidden = true;
                c.RenderControl(w);
            }
        }
    }

    [ParseChildren(false), PersistChildren(true)]
    public class RadPageView : RadWebControl
    {
        public RadPageView() : base(HtmlTextWriterTag.Div) { }
        internal bool SelectedFlag, Hidden;
        public RadMultiPage MultiPage => Parent as RadMultiPage;
        public int Index => MultiPage?.PageViews.IndexOf(this) ?? -1;
        public bool Selected
        {
            get => MultiPage != null ? MultiPage.SelectedPageView == this : SelectedFlag;
            set { SelectedFlag = value; if (value && MultiPage != null) MultiPage.SelectedIndex = Index; }
        }
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (Hidden) w.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
        }
    }

    // ---- tree view ----
    public class RadTreeNode : ControlItem
    {
        public RadTreeNode() { Nodes = new RadTreeNodeCollection(this); }
        public RadTreeNode(string text) : this() { Text = text; }
        public RadTreeNode(string text, string value) : this() { Text = text; Value = value; }
        public RadTreeNodeCollection Nodes { get; }
        public bool Expanded { get => Flag("Expanded", false); set => ViewState["Expanded"] = value; }
        public string NavigateUrl { get => (string)ViewState["NavigateUrl"] ?? ""; set => ViewState["NavigateUrl"] = value; }
        public RadTreeNode ParentNode => Owner as RadTreeNode;
        public RadTreeView TreeView => Owner is RadTreeNode p ? p.TreeView : Owner as RadTreeView;
        internal override object SaveChildren() => Nodes.SaveState();
        internal override void LoadChildren(object state) => Nodes.LoadState(state);
    }

    public class RadTreeNodeCollection : ControlItemCollection<RadTreeNode>
    {
        public RadTreeNodeCollection(Control owner) : base(owner) { }
    }

    public class RadTreeNodeBinding
    {
        public int Depth { get; set; } = -1;
        public string TextField { get; set; }
        public string ValueField { get; set; }
        public string ImageUrlField { get; set; }
        public string ToolTipField { get; set; }
        public bool Expanded { get; set; }
    }
    public class RadTreeNodeBindingCollection : List<RadTreeNodeBinding> { }

    /// <summary>Tree bound from flat rows (DataFieldID / DataFieldParentID); a node is selected by posting its value.</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadTreeView : RadDataBoundControl, IPostBackDataHandler, IItemOwner
    {
        public RadTreeView() { Nodes = new RadTreeNodeCollection(this); }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadTreeNodeCollection Nodes { get; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public RadTreeNodeBindingCollection DataBindings { get; } = new RadTreeNodeBindingCollection();
        public string DataFieldID { get; set; } = "";
        public string DataFieldParentID { get; set; } = "";
        public string DataTextField { get; set; } = "";
        public string DataValueField { get; set; } = "";
        public bool EnableDragAndDrop { get; set; }
        public bool EnableDragAndDropBetweenNodes { get; set; }
        public bool CheckBoxes { get; set; }
        public bool MultipleSelect { get; set; }

        private IList<RadTreeNode> GetAllNodes() { var l = new List<RadTreeNode>(); Walk(Nodes, l); return l; }
        private static void Walk(RadTreeNodeCollection nodes, List<RadTreeNode> l) { foreach (var n in nodes) { l.Add(n); Walk(n.Nodes, l); } }
        public RadTreeNode FindNodeByValue(string value) => GetAllNodes().FirstOrDefault(n => n.Value == value);
        public RadTreeNode FindNodeByText(string text) => GetAllNodes().FirstOrDefault(n => n.Text == text);
        public RadTreeNode SelectedNode => GetAllNodes().FirstOrDefault(n => n.Selected);
        public string SelectedValue => SelectedNode?.Value ?? "";
        public void UnselectAllNodes() { foreach (var n in GetAllNodes()) n.Selected = false; }
        int IItemOwner.IndexOf(ControlItem item) => item is RadTreeNode t ? Nodes.IndexOf(t) : -1;

        /// <summary>
        /// DataBindings is not consulted here, unlike Telerik, which applies its field mappings to
        /// the nodes at each depth.
        /// </summary>
        protected override void PerformDataBinding(IEnumerable data)
        {
            if (data == null) return;
            Nodes.Clear();
            var byId = new Dictionary<string, RadTreeNode>();
            var pending = new List<Tuple<RadTreeNode, string>>();
            foreach (var row in data)
            {
                string F(string f) => f.Length == 0 ? null : Convert.ToString(DataBinder.GetPropertyValue(row, f), CultureInfo.InvariantCulture);
                var node = new RadTreeNode(F(DataTextField) ?? Convert.ToString(row), F(DataValueField) ?? "") { DataItem = row };
                var id = F(DataFieldID);
                if (id != null) byId[id] = node;
                pending.Add(Tuple.Create(node, F(DataFieldParentID)));
            }
            foreach (var p in pending)
            {
                // A row whose parent is itself or missing is a root.
                if (p.Item2 != null && byId.TryGetValue(p.Item2, out var parent) && parent != p.Item1) parent.Nodes.Add(p.Item1);
                else Nodes.Add(p.Item1);
            }
        }

        protected override object SaveViewState() => new Pair(base.SaveViewState(), Nodes.SaveState());
        protected override void LoadViewState(object savedState)
        {
            if (!(savedState is Pair p)) { base.LoadViewState(savedState); return; }
            base.LoadViewState(p.First);
            Nodes.LoadState(p.Second);
        }

        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            var v = post[postDataKey];
            if (v == null || !IsEnabled) return false;
            var before = SelectedNode;
            foreach (var n in GetAllNodes()) n.Selected = n.Value == v && n.Enabled;
            return SelectedNode != before;
        }
        /// <summary>
        /// Raises nothing in this stub; Telerik's tree raises NodeClick when a node is clicked.
        /// </summary>
        public void RaisePostDataChangedEvent() { }

        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (CssClass.Length == 0) w.AddAttribute(HtmlTextWriterAttribute.Class, RadWebControl.SkinCss("RadTreeView", Skin));
        }
        protected override void RenderContents(HtmlTextWriter w) => RenderNodes(w, Nodes);

        /// <summary>
        /// Each node becomes a radio button sharing one name, so only one node can be picked.
        /// CheckBoxes, MultipleSelect, Expanded and NavigateUrl are ignored and every level is
        /// always shown, unlike Telerik's tree, which draws expandable nodes, checkboxes and links.
        /// </summary>
        private void RenderNodes(HtmlTextWriter w, RadTreeNodeCollection nodes)
        {
            w.RenderBeginTag(HtmlTextWriterTag.Ul);
            foreach (var n in nodes.Where(x => x.Visible))
            {
                n.AddItemAttributes(w);
                w.RenderBeginTag(HtmlTextWriterTag.Li);
                w.RenderBeginTag(HtmlTextWriterTag.Label);
                w.AddAttribute(HtmlTextWriterAttribute.Type, "radio");
                w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
                w.AddAttribute(HtmlTextWriterAttribute.Value, n.Value);
                if (n.Selected) w.AddAttribute(HtmlTextWriterAttribute.Checked, "checked");
                if (!IsEnabled || !n.Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                w.RenderBeginTag(HtmlTextWriterTag.Input);
                w.RenderEndTag();
                if (n.ImageUrl.Length > 0)
                {
                    w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(n.ImageUrl));
                    w.AddAttribute(HtmlTextWriterAttribute.Alt, "");
                    w.RenderBeginTag(HtmlTextWriterTag.Img);
                    w.RenderEndTag();
                }
                w.Write(n.Text); // node text is HTML (callers encode what they put in)
                w.RenderEndTag();
                if (n.Nodes.Count > 0) RenderNodes(w, n.Nodes);
                w.RenderEndTag();
            }
            w.RenderEndTag();
        }
    }
}
