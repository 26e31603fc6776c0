// Stand-in for Telerik.Web.UI: tool tips, window manager, docks and zones, and RadFilter with its SQL query
// provider (the expression it builds is what the grid's FilterExpression filters on).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    public enum ToolTipPosition { TopLeft, TopCenter, TopRight, MiddleLeft, Center, MiddleRight, BottomLeft, BottomCenter, BottomRight }
    public enum ToolTipRelativeDisplay { Mouse, Element, BrowserWindow }

    /// <summary>Tool tip for TargetControlID: its Text (HTML) or child controls, rendered as a hidden span tied to
    /// the target (showing it on hover is client-side).</summary>
    [ParseChildren(false), PersistChildren(true)]
    public class RadToolTip : RadWebControl
    {
        public RadToolTip() : base(HtmlTextWriterTag.Span) { }
        public string Text { get => (string)ViewState["Text"] ?? ""; set => ViewState["Text"] = value; }
        public string TargetControlID { get; set; } = "";
        public ToolTipPosition Position { get; set; } = ToolTipPosition.BottomCenter;
        public ToolTipRelativeDisplay RelativeTo { get; set; }
        public bool Sticky { get; set; }
        public int AutoCloseDelay { get; set; }
        /// <summary>
        /// Sticky, AutoCloseDelay, Position and RelativeTo are only stored; nothing in this stub
        /// reads them, unlike Telerik, whose tool tip uses them to place, keep open and close the
        /// tip.
        /// </summary>
        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            w.AddAttribute("role", "tooltip");
            var target = TargetControlID.Length > 0 ? NamingContainer?.FindControl(TargetControlID) : null;
            if (target != null) w.AddAttribute("data-target", target.ClientID);
            w.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
        }
        protected override void RenderContents(HtmlTextWriter w) { w.Write(Text); base.RenderContents(w); }
    }

    [Flags] public enum WindowBehaviors { None = 0, Resize = 1, Minimize = 2, Close = 4, Pin = 8, Maximize = 16, Move = 32, Reload = 64, Default = 127 }
    [Flags] public enum WindowAutoSizeBehaviors { Default = 0, Width = 1, WidthProportional = 2, Height = 4, HeightProportional = 8 }

    /// <summary>Settings for windows that page script opens; nothing is rendered server-side.</summary>
    public class RadWindowManager : RadWebControl
    {
        public bool Modal { get; set; }
        public WindowBehaviors Behaviors { get; set; } = WindowBehaviors.Default;
        public WindowAutoSizeBehaviors AutoSizeBehaviors { get; set; }
        public bool DestroyOnClose { get; set; }
        public bool KeepInScreenBounds { get; set; }
        public bool ReloadOnShow { get; set; }
        public bool ShowContentDuringLoad { get; set; } = true;
        public bool VisibleOnPageLoad { get; set; }
        public bool VisibleStatusbar { get; set; } = true;
        public bool VisibleTitlebar { get; set; } = true;
        public string OnClientClose { get; set; }
        public string OnClientDragStart { get; set; }
        /// <summary>
        /// This stub renders nothing, so none of these settings reach the page; Telerik's manager
        /// writes out its client-side windows and script.
        /// </summary>
        protected override void Render(HtmlTextWriter writer) { }
    }

    // ---- docks ----
    public enum DockMode { Default, Floating, Docked }
    public enum DockHandle { None, TitleBar, Grip }

    public class DockCollection : List<RadDock> { }

    /// <summary>A titled panel shown in the zone named by DockZoneID (or the zone it is declared in).</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadDock : RadWebControl, INamingContainer
    {
        private readonly Panel content = new Panel { ID = "C" };
        public RadDock() : base(HtmlTextWriterTag.Div) { }
        public string DockZoneID { get => (string)ViewState["DockZoneID"] ?? ""; set => ViewState["DockZoneID"] = value; }
        public string Title { get => (string)ViewState["Title"] ?? ""; set => ViewState["Title"] = value; }
        [TypeConverter(typeof(StringArrayConverter))] public string[] AllowedZones { get; set; } = new string[0];
        [TemplateContainer(typeof(RadDock)), PersistenceMode(PersistenceMode.InnerProperty), Browsable(false)] public ITemplate ContentTemplate { get; set; }
        public Dock.DefaultCommands DefaultCommands { get; set; }
        public DockHandle DockHandle { get; set; } = DockHandle.TitleBar;
        public DockMode DockMode { get; set; }
        public bool EnableDrag { get; set; } = true;
        public bool Closed { get; set; }
        internal RadDockZone Zone => Page == null ? null : DockZoneID.Length > 0 ? RadDockZone.All(Page).FirstOrDefault(z => z.ID == DockZoneID) : Parent as RadDockZone;
        protected override void CreateChildControls()
        {
            Controls.Add(content);
            ContentTemplate?.InstantiateIn(content);
        }
        protected override void OnInit(EventArgs e) { base.OnInit(e); EnsureChildControls(); }
        // A dock is drawn by the zone it belongs to.
        protected override void Render(HtmlTextWriter w) { if (Zone == null) RenderDock(w); }
        /// <summary>
        /// Only the title bar and the content are drawn: DefaultCommands, DockMode, EnableDrag,
        /// AllowedZones and Closed are ignored, whereas Telerik's dock renders command buttons,
        /// hides a closed dock and lets it be dragged between zones.
        /// </summary>
        internal void RenderDock(HtmlTextWriter w)
        {
            AddAttributesToRender(w);
            if (CssClass.Length == 0) w.AddAttribute(HtmlTextWriterAttribute.Class, "RadDock");
            w.RenderBeginTag(HtmlTextWriterTag.Div);
            if (DockHandle == DockHandle.TitleBar && Title.Length > 0)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Class, "rdTitleBar");
                w.RenderBeginTag(HtmlTextWriterTag.Div);
                w.WriteEncodedText(Title);
                w.RenderEndTag();
            }
            content.RenderControl(w);
            w.RenderEndTag();
        }
    }

    /// <summary>A zone: renders the docks that belong to it; Docks lists them.</summary>
    [ParseChildren(false), PersistChildren(true)]
    public class RadDockZone : RadWebControl
    {
        public RadDockZone() : base(HtmlTextWriterTag.Div) { }
        public Orientation Orientation { get; set; }
        public Unit MinHeight { get; set; }
        public DockCollection Docks { get { var d = new DockCollection(); d.AddRange(AllDocks(Page).Where(x => x.Zone == this)); return d; } }
        internal static IEnumerable<RadDockZone> All(Control root) => Descendants(root).OfType<RadDockZone>();
        private static IEnumerable<RadDock> AllDocks(Control root) => root == null ? Enumerable.Empty<RadDock>() : Descendants(root).OfType<RadDock>();
        private static IEnumerable<Control> Descendants(Control c) { foreach (Control x in c.Controls) { yield return x; foreach (var y in Descendants(x)) yield return y; } }
        protected override void RenderContents(HtmlTextWriter w)
        {
            foreach (Control c in Controls) if (!(c is RadDock)) c.RenderControl(w);
            foreach (var d in Docks.Where(x => x.Visible)) d.RenderDock(w);
        }
    }

    [ParseChildren(false), PersistChildren(true)]
    public class RadDockLayout : Control
    {
        public string Skin { get; set; }
        public RenderMode RenderingMode { get; set; }
        public bool StoreLayoutInViewState { get; set; }
    }

    // ---- filter ----
    public enum RadFilterGroupOperation { And, Or, NotAnd, NotOr }

    public abstract class RadFilterExpression { }
    public class RadFilterExpressionsCollection : List<RadFilterExpression> { }

    public class RadFilterGroupExpression : RadFilterExpression
    {
        public RadFilterGroupOperation GroupOperation { get; set; }
        public RadFilterExpressionsCollection Expressions { get; } = new RadFilterExpressionsCollection();
        public void AddExpression(RadFilterExpression expression) => Expressions.Add(expression);
    }

    public abstract class RadFilterNonGroupExpression : RadFilterExpression { public string FieldName { get; set; } }
    public abstract class RadFilterSingleValueExpression<T> : RadFilterNonGroupExpression { public T Value { get; set; } }
    public class RadFilterContainsFilterExpression : RadFilterSingleValueExpression<string>
    {
        public RadFilterContainsFilterExpression(string fieldName) { FieldName = fieldName; }
    }

    /// <summary>Turns a filter group into a SQL-style condition ("([Title] LIKE '%x%') OR ..."), which is also
    /// the syntax of a DataView row filter.</summary>
    public class RadFilterSqlQueryProvider
    {
        public string Result { get; private set; } = "";
        public void ProcessGroup(RadFilterGroupExpression group) => Result = Group(group);
        private static string Group(RadFilterGroupExpression g)
        {
            var parts = g.Expressions.Select(Expr).Where(x => x.Length > 0).ToList();
            if (parts.Count == 0) return "";
            bool or = g.GroupOperation == RadFilterGroupOperation.Or || g.GroupOperation == RadFilterGroupOperation.NotOr;
            var s = "(" + string.Join(or ? " OR " : " AND ", parts) + ")";
            return g.GroupOperation >= RadFilterGroupOperation.NotAnd ? "(NOT " + s + ")" : s;
        }
        private static string Expr(RadFilterExpression e)
        {
            switch (e)
            {
                case RadFilterGroupExpression g: return Group(g);
                case RadFilterContainsFilterExpression c: return "([" + c.FieldName + "] LIKE '%" + RadGrid.EscapeLike(c.Value ?? "") + "%')";
                // Any other expression type yields an empty string and drops out of its group,
                // unlike Telerik's provider, which translates every filter function.
                default: return "";
            }
        }
    }

    /// <summary>The filter editor (its own UI is client-side); RootGroup holds the expressions built in code.</summary>
    public class RadFilter : RadWebControl
    {
        public RadFilterGroupExpression RootGroup { get; } = new RadFilterGroupExpression();
        public string FilterContainerID { get; set; }
        /// <summary>
        /// The editor renders nothing in this stub; Telerik's RadFilter draws its expression editor
        /// on the server.
        /// </summary>
        protected override void Render(HtmlTextWriter writer) { }
    }
}

namespace Telerik.Web.UI.Dock
{
    [Flags] public enum DefaultCommands { None = 0, Close = 1, ExpandCollapse = 2, PinUnpin = 4, All = 7 }
}
