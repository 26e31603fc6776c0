// Stand-in for Telerik.Web.UI: base classes, item collections, script manager, Ajax containers and manager.
// Written from the project's callers; renders plain HTML, no client-side script features.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web
{
    public static class SkinRegistrar
    {
        // No embedded skins: the resource is served (if at all) by the normal web resource handler.
        public static string GetWebResourceUrl(Page page, Type type, string name) => page.ClientScript.GetWebResourceUrl(type, name);
    }
}

namespace Telerik.Web.UI
{
    public enum RenderMode { Auto, Classic, Lightweight, Mobile, Native }

    /// <summary>Base of the stand-in's controls: a WebControl with a Skin name.</summary>
    public class RadWebControl : WebControl
    {
        public RadWebControl() { }
        public RadWebControl(HtmlTextWriterTag tag) : base(tag) { }
        public virtual string Skin { get => (string)ViewState["Skin"] ?? ""; set => ViewState["Skin"] = value; }
        public bool EnableEmbeddedSkins { get; set; } = true;
        public RenderMode RenderMode { get; set; }
        protected string Str(string key, string def = "") => (string)ViewState[key] ?? def;
        protected T Get<T>(string key, T def) => ViewState[key] is T v ? v : def;
        public void SetAttribute(string name, string value) => Attributes[name] = value;
        internal static string SkinCss(string name, string skin) => string.IsNullOrEmpty(skin) ? name : name + " " + name + "_" + skin;
    }

    /// <summary>Data-bound base (DataSource / DataSourceID / DataBind from System.Web's DataBoundControl).</summary>
    public abstract class RadDataBoundControl : DataBoundControl
    {
        public virtual string Skin { get => (string)ViewState["Skin"] ?? ""; set => ViewState["Skin"] = value; }
        public bool EnableEmbeddedSkins { get; set; } = true;
        public RenderMode RenderMode { get; set; }
        protected T Get<T>(string key, T def) => ViewState[key] is T v ? v : def;
        public void SetAttribute(string name, string value) => Attributes[name] = value;
        protected override HtmlTextWriterTag TagKey => HtmlTextWriterTag.Div;
    }

    /// <summary>Base of the item list controls (combo, menu, tab strip, list box).</summary>
    public abstract class ControlItemContainer : RadDataBoundControl
    {
        public bool CausesValidation { get; set; } = true;
        public string ValidationGroup { get; set; } = "";
    }

    /// <summary>An item of a list control (combo, menu, list box, tab ...): a WebControl holding its own state,
    /// tracked from creation so the owner can save and restore every item across postbacks.</summary>
    public class ControlItem : WebControl
    {
        public ControlItem() : base(HtmlTextWriterTag.Span) { TrackViewState(); }
        public virtual string Text { get => (string)ViewState["Text"] ?? ""; set => ViewState["Text"] = value; }
        public virtual string Value { get => (string)ViewState["Value"] ?? ""; set => ViewState["Value"] = value; }
        public string ImageUrl { get => (string)ViewState["ImageUrl"] ?? ""; set => ViewState["ImageUrl"] = value; }
        public bool Selected { get => ViewState["Selected"] is bool b && b; set => ViewState["Selected"] = value; }
        public object DataItem { get; set; }
        [Browsable(false)] public Control Owner { get; internal set; }
        public int Index => Owner is IItemOwner o ? o.IndexOf(this) : -1;
        internal object SaveItem() => SaveViewState();
        internal void LoadItem(object state) => LoadViewState(state);
        internal virtual object SaveChildren() => null;
        internal virtual void LoadChildren(object state) { }
        internal void RenderTemplate(HtmlTextWriter w) => RenderChildren(w);
        public void SetAttribute(string name, string value) => Attributes[name] = value;
        protected bool Flag(string key, bool def) => ViewState[key] is bool b ? b : def;
        // Writes Attributes (style and expando attributes), css class, tooltip of the item onto the current tag.
        internal void AddItemAttributes(HtmlTextWriter w)
        {
            if (CssClass.Length > 0) w.AddAttribute(HtmlTextWriterAttribute.Class, CssClass);
            if (ToolTip.Length > 0) w.AddAttribute(HtmlTextWriterAttribute.Title, ToolTip);
            if (ControlStyleCreated) ControlStyle.AddAttributesToRender(w, this);
            foreach (string k in Attributes.Keys) w.AddAttribute(k, Attributes[k]);
        }
    }

    internal interface IItemOwner { int IndexOf(ControlItem item); }

    /// <summary>Ordered item collection (settable from markup: it is an IList) with the finders the code uses.</summary>
    public class ControlItemCollection<T> : Collection<T> where T : ControlItem, new()
    {
        private readonly Control owner;
        public ControlItemCollection(Control owner) { this.owner = owner; }
        protected override void InsertItem(int index, T item) { item.Owner = owner; base.InsertItem(index, item); }
        protected override void SetItem(int index, T item) { item.Owner = owner; base.SetItem(index, item); }
        public T FindItemByText(string text) => FindItemByText(text, false);
        public T FindItemByText(string text, bool ignoreCase) => this.FirstOrDefault(i => string.Equals(i.Text, text, ignoreCase ? StringComparison.OrdinalIgnoreCase : StringComparison.Ordinal));
        public T FindItemByValue(string value) => FindItemByValue(value, false);
        public T FindItemByValue(string value, bool ignoreCase) => this.FirstOrDefault(i => string.Equals(i.Value, value, ignoreCase ? StringComparison.OrdinalIgnoreCase : StringComparison.Ordinal));
        public void Sort() => Sort((a, b) => string.Compare(a.Text, b.Text, StringComparison.CurrentCulture));
        public void Sort(Comparison<T> cmp) { var l = this.ToList(); l.Sort(cmp); ClearItems(); foreach (var i in l) Add(i); }
        // View state: every item in order with its child items (items carry their own state, tracked from creation).
        // Restored into the existing items when the count matches (keeping their templates), else into new items.
        internal object SaveState() => this.Select(i => new Pair(i.SaveItem(), i.SaveChildren())).ToArray();
        internal void LoadState(object state)
        {
            if (!(state is object[] a)) return;
            bool inPlace = a.Length == Count;
            if (!inPlace) Clear();
            for (int n = 0; n < a.Length; n++)
            {
                var p = (Pair)a[n];
                var item = inPlace ? this[n] : new T();
                item.LoadItem(p.First);
                item.LoadChildren(p.Second);
                if (!inPlace) Add(item);
            }
        }
    }

    public class RadScriptManager : ScriptManager { }

    /// <summary>Container for inline code blocks; renders its children (and the page's render delegate).</summary>
    public class RadCodeBlock : Control { }
    public class RadScriptBlock : Control { }

    public class AjaxRequestEventArgs : EventArgs
    {
        public AjaxRequestEventArgs(string argument) { Argument = argument; }
        public string Argument { get; }
    }

    public class AjaxClientEvents
    {
        public string OnRequestStart { get; set; }
        public string OnResponseEnd { get; set; }
    }

    /// <summary>Base of RadAjaxPanel and RadAjaxManager: raises AjaxRequest when posted back to with an argument.</summary>
    [ParseChildren(false), PersistChildren(true)]
    public abstract class RadAjaxControl : RadWebControl, IPostBackEventHandler
    {
        private readonly AjaxClientEvents clientEvents = new AjaxClientEvents();
        [PersistenceMode(PersistenceMode.InnerProperty)] public AjaxClientEvents ClientEvents => clientEvents;
        public bool EnableAJAX { get; set; } = true;
        public string LoadingPanelID { get; set; }
        public string DefaultLoadingPanelID { get; set; }
        public int AsyncPostBackTimeout { get; set; }
        public event EventHandler<AjaxRequestEventArgs> AjaxRequest;
        public void RaisePostBackEvent(string eventArgument) => AjaxRequest?.Invoke(this, new AjaxRequestEventArgs(eventArgument));
        /// <summary>Shows a message in the browser once the response has loaded.</summary>
        public void Alert(string message) =>
            Page.ClientScript.RegisterStartupScript(GetType(), "alert" + Guid.NewGuid().ToString("N"),
                "alert(" + HttpUtility.JavaScriptStringEncode(message ?? "", true) + ");", true);
    }

    /// <summary>Plain container: a div (span when RenderMode is Inline) holding its children.</summary>
    public class RadAjaxPanel : RadAjaxControl
    {
        public new UpdatePanelRenderMode RenderMode { get; set; }
        protected override HtmlTextWriterTag TagKey => RenderMode == UpdatePanelRenderMode.Inline ? HtmlTextWriterTag.Span : HtmlTextWriterTag.Div;
    }

    [ParseChildren(false), PersistChildren(true)]
    public class RadAjaxLoadingPanel : RadWebControl
    {
        public int BackgroundTransparency { get; set; }
        public bool EnableSkinTransparency { get; set; }
        public bool IsSticky { get; set; }
        public int InitialDelayTime { get; set; }
        public int MinDisplayTime { get; set; }
        // Only shown by client script during Ajax requests, which the stand-in does not make.
        protected override void Render(HtmlTextWriter writer) { }
    }

    public class AjaxUpdatedControl
    {
        public AjaxUpdatedControl() { }
        public AjaxUpdatedControl(string controlID, string loadingPanelID) { ControlID = controlID; LoadingPanelID = loadingPanelID; }
        public string ControlID { get; set; }
        public string LoadingPanelID { get; set; }
        public UpdatePanelRenderMode UpdatePanelRenderMode { get; set; }
        public Unit UpdatePanelHeight { get; set; }
    }

    public class AjaxUpdatedControlsCollection : List<AjaxUpdatedControl> { }

    /// <summary>Describes a partial update; kept as data (the stand-in does full postbacks).</summary>
    public class AjaxSetting
    {
        public AjaxSetting() { }
        public AjaxSetting(string ajaxControlID) { AjaxControlID = ajaxControlID; }
        public string AjaxControlID { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public AjaxUpdatedControlsCollection UpdatedControls { get; } = new AjaxUpdatedControlsCollection();
    }

    public class AjaxSettingsCollection : List<AjaxSetting>
    {
        public void AddAjaxSetting(Control ajaxified, Control updated) =>
            Add(new AjaxSetting(ajaxified.ID) { UpdatedControls = { new AjaxUpdatedControl(updated.ID, null) } });
    }

    [ParseChildren(true), PersistChildren(false)]
    public class RadAjaxManager : RadAjaxControl
    {
        [PersistenceMode(PersistenceMode.InnerProperty)] public AjaxSettingsCollection AjaxSettings { get; } = new AjaxSettingsCollection();
        public static RadAjaxManager GetCurrent(Page page) => page.Items[typeof(RadAjaxManager)] as RadAjaxManager;
        protected override void OnInit(EventArgs e) { base.OnInit(e); Page.Items[typeof(RadAjaxManager)] = this; }
        protected override void Render(HtmlTextWriter writer) { }
    }

    public class RadAjaxManagerProxy : RadAjaxManager { }

    public class RadSkinManager : Control
    {
        public string Skin { get; set; }
        public bool ShowChooser { get; set; }
    }

    /// <summary>Registered by the App_Browsers file as every page's adapter: the page keeps its state in its hidden
    /// field, GZip-compressed.</summary>
    public class RadHiddenFieldPageStateCompression : System.Web.UI.Adapters.PageAdapter
    {
        public override PageStatePersister GetStatePersister() => new CompressedPersister(Page);

        // The view and control state go into the page's hidden field as the GZip-compressed bytes of their serialized
        // form (the page's own formatter then signs them there); a postback's are decompressed and deserialized back.
        class CompressedPersister : HiddenFieldPageStatePersister
        {
            public CompressedPersister(Page page) : base(page) { }

            public override void Load()
            {
                base.Load();
                if (!(ViewState is byte[] compressed)) return;
                var state = (Pair)new ObjectStateFormatter().Deserialize(new System.IO.Compression.GZipStream(new System.IO.MemoryStream(compressed), System.IO.Compression.CompressionMode.Decompress));
                ViewState = state.First;
                ControlState = state.Second;
            }

            public override void Save()
            {
                var compressed = new System.IO.MemoryStream();
                using (var gzip = new System.IO.Compression.GZipStream(compressed, System.IO.Compression.CompressionMode.Compress))
                    new ObjectStateFormatter().Serialize(gzip, new Pair(ViewState, ControlState));
                ViewState = compressed.ToArray();
                ControlState = null;
                base.Save();
            }
        }
    }
}
