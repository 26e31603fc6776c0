/*
 * Builds the server control tree for a page that links a stored password to a host and to a
 * password reset script, and wires up its AJAX refresh rules. The constructor fills the shared
 * static state once: the string resource and the file dependency list. On each request,
 * FrameworkInitialize points the page at that resource, then calls __BuildControlTree, which adds
 * the head and the form. Each builder method creates one control, stores it in its page field,
 * sets its properties and appends its children in render order. Long runs of static HTML are taken
 * from the string resource by offset and length instead of being held inline. The AJAX manager's
 * settings map each triggering control ID to the controls it refreshes.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    
    
    /// <summary>
    /// passwords_shared_linkscript_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    public class passwords_shared_linkscript_aspx : global::passwords_shared_linkscript {

        /// <summary>
        /// Set to true by the first constructor that gets past the check. It gates the one-time
        /// loading of the shared string resource and dependency list, so later page instances reuse
        /// both instead of reading them again.
        /// </summary>
        private static bool @__initialized;

        /// <summary>
        /// Holds the page's string resource as returned by ReadStringResource. FrameworkInitialize
        /// hands it to the page, and every CreateResourceBasedLiteralControl call reads a slice of
        /// it by offset and length.
        /// </summary>
        private static object @__stringResource;

        /// <summary>
        /// Wrapped list of the files this page depends on. It is built once in the constructor and
        /// attached to each page instance in FrameworkInitialize.
        /// </summary>
        private static object @__fileDependencies;

        [System.Diagnostics.DebuggerNonUserCode()]
        public passwords_shared_linkscript_aspx() {
            // A new page instance is created per request, so the static fill below runs only while
            // the flag is still false. Later instances skip straight past the check and use what
            // the first one stored.
            string[] dependencies;
            // Set on every instance because it is per-instance page state. It is not part of the
            // static cache filled below.
            this.AppRelativeVirtualPath = "~/passwords/shared/linkscript.aspx";
            if ((global::ASP.passwords_shared_linkscript_aspx.@__initialized == false)) {
                // Read first because the resource-based literal controls created later slice this
                // string. Without it, those controls would have no text to render.
                global::ASP.passwords_shared_linkscript_aspx.@__stringResource = this.ReadStringResource();
                // Two entries: the markup file and the code file next to it. A change to either is
                // then recorded against this page.
                dependencies = new string[2];
                dependencies[0] = "~/passwords/shared/linkscript.aspx";
                dependencies[1] = "~/passwords/shared/linkscript.aspx.vb";
                // Wrapped once here so that FrameworkInitialize only has to attach the ready-made
                // object on each request.
                global::ASP.passwords_shared_linkscript_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                // Set last, so if any step above throws, the flag stays false and the next
                // instance tries the whole fill again.
                global::ASP.passwords_shared_linkscript_aspx.@__initialized = true;
            }
        }

        /// <summary>
        /// Returning false means methods such as Page_Load are not bound to page events by their
        /// names. Handlers must be attached explicitly, or they never run.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control2() {
            // Link element for the theme stylesheet. It is built as a server control so that the
            // "~/" prefix of Href is resolved against the application root when it renders.
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            // Unlike the script tags in the head literal, this path is rewritten for the
            // application's root at render time.
            @__ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control3() {
            // Title element for the head.
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            // Created with no text, so unless page code sets a title at run time, the element
            // renders empty.
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Literal @__BuildControllitHead() {
            System.Web.UI.WebControls.Literal @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Literal();
            // Stored in the litHead field so that page code can assign its Text. Whatever is
            // assigned is written into the head between the title and RadCodeBlock1.
            this.litHead = @__ctrl;
            @__ctrl.ID = "litHead";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock1() {
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            this.RadCodeBlock1 = @__ctrl;
            // The block's ID lets it be found by name, and its single child comes from the string
            // resource.
            @__ctrl.ID = "RadCodeBlock1";
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Slice of the string resource at offset 0, length 1256, flagged as ASCII-only. The
            // next slice, in HostDetailsPage, starts at 0 + 1256 = 1256, so the slices run on
            // without gaps or overlap.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(0, 1256, true));
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControlHead1() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            // The "head" tag name makes this control render as the document head. Its children are
            // added below in render order: the inline style, the stylesheet link, the script tags,
            // the title, litHead, then RadCodeBlock1.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            this.Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink @__ctrl2;
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl3;
            System.Web.UI.WebControls.Literal @__ctrl4;
            Telerik.Web.UI.RadCodeBlock @__ctrl5;
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Inline rule for the loadingImage class: floats left, with 5 px of padding at the top
            // and on the left.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(@"
<style type=""text/css"">
.loadingImage
{
    float: left;
    padding-top: 5px;
    padding-left: 5px;
}
</style>
"));
            // The stylesheet link comes after the inline style, so rules in the linked file that
            // match the same selectors take precedence over it.
            @__ctrl2 = this.@__BuildControl__control2();
            @__parser.AddParsedSubObject(@__ctrl2);
            // These script paths begin with "/" and are emitted as plain text. They resolve from
            // the site root and are not adjusted for the application's virtual directory. jQuery
            // is listed first, so the browser runs it before the second library.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(@"
<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>
<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>
    "));
            // The title follows the scripts in the head's output.
            @__ctrl3 = this.@__BuildControl__control3();
            @__parser.AddParsedSubObject(@__ctrl3);
            @__ctrl4 = this.@__BuildControllitHead();
            @__parser.AddParsedSubObject(@__ctrl4);
            // RadCodeBlock1 is the last child of the head, so its markup is written just before
            // the head closes.
            @__ctrl5 = this.@__BuildControlRadCodeBlock1();
            @__parser.AddParsedSubObject(@__ctrl5);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadScriptManager @__BuildControlRadScriptManager1() {
            // The script manager that the Telerik AJAX controls in the form rely on.
            Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadScriptManager();
            this.RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            // The value is in seconds: an asynchronous postback may run for up to 3600 s, one
            // hour, before the client stops waiting for it.
            @__ctrl.AsyncPostBackTimeout = 3600;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl @__BuildControl__control7() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            // The control refreshed by the MainPanel setting built in __BuildControl__control5.
            @__ctrl.ControlID = "MainPanel";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control6(Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            // The only updated control for this setting is MainPanel itself.
            @__ctrl2 = this.@__BuildControl__control7();
            @__ctrl.Add(@__ctrl2);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting @__BuildControl__control5() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            // A self-refresh rule: an AJAX request started from inside MainPanel re-renders
            // MainPanel.
            @__ctrl.AjaxControlID = "MainPanel";
            this.@__BuildControl__control6(@__ctrl.UpdatedControls);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl @__BuildControl__control10() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            // First of two controls refreshed when HostTypes triggers a request.
            @__ctrl.ControlID = "HostTypes";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl @__BuildControl__control11() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            // Second control refreshed by the HostTypes setting. It is the combo that is rebuilt
            // when the host type changes.
            @__ctrl.ControlID = "OperatingSystems";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control9(Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            // Adds HostTypes first and OperatingSystems second. Both are re-rendered after a
            // HostTypes request.
            @__ctrl2 = this.@__BuildControl__control10();
            @__ctrl.Add(@__ctrl2);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control11();
            @__ctrl.Add(@__ctrl3);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting @__BuildControl__control8() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            // A change of host type posts back through AJAX and refreshes the type combo and the
            // operating system combo together.
            @__ctrl.AjaxControlID = "HostTypes";
            this.@__BuildControl__control9(@__ctrl.UpdatedControls);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl @__BuildControl__control14() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            // The ID refreshed when HostName triggers a request. It must match a control ID on the
            // page for the refresh to find its target.
            @__ctrl.ControlID = "RadAjaxPanel1";
            // While the request runs, RadAjaxLoadingPanel1 is shown over the refreshed control.
            // That ID must match the loading panel built in __BuildControlRadAjaxLoadingPanel1.
            @__ctrl.LoadingPanelID = "RadAjaxLoadingPanel1";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control13(Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control14();
            @__ctrl.Add(@__ctrl2);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting @__BuildControl__control12() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            // The HostName text box is the trigger for this setting.
            @__ctrl.AjaxControlID = "HostName";
            this.@__BuildControl__control13(@__ctrl.UpdatedControls);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl @__BuildControl__control17() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            // The search results list is the only control that a search request re-renders.
            @__ctrl.ControlID = "SearchResultsListBox";
            // The same loading panel is reused here, so it covers the results list while the
            // search runs.
            @__ctrl.LoadingPanelID = "RadAjaxLoadingPanel1";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control16(Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control17();
            @__ctrl.Add(@__ctrl2);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting @__BuildControl__control15() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            // Clicking SearchButton refreshes only the results list. The rest of MainPanel keeps
            // its current output.
            @__ctrl.AjaxControlID = "SearchButton";
            this.@__BuildControl__control16(@__ctrl.UpdatedControls);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control4(Telerik.Web.UI.AjaxSettingsCollection @__ctrl) {
            // Adds the four settings in this order: MainPanel, HostTypes, HostName, SearchButton.
            // Each one maps a single AjaxControlID to the list of controls it updates.
            Telerik.Web.UI.AjaxSetting @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control5();
            @__ctrl.Add(@__ctrl2);
            Telerik.Web.UI.AjaxSetting @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control8();
            @__ctrl.Add(@__ctrl3);
            Telerik.Web.UI.AjaxSetting @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control12();
            @__ctrl.Add(@__ctrl4);
            Telerik.Web.UI.AjaxSetting @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control15();
            @__ctrl.Add(@__ctrl5);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadAjaxManager @__BuildControlRadAjaxManager1() {
            Telerik.Web.UI.RadAjaxManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadAjaxManager();
            this.RadAjaxManager1 = @__ctrl;
            // The skin is applied before the ID and the other settings, so any value assigned
            // afterwards overrides the value taken from the skin.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadAjaxManager1";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("AsyncPostBackTimeout", "3600");
            // Fills the manager's AjaxSettings collection with the four trigger-to-target rules.
            this.@__BuildControl__control4(@__ctrl.AjaxSettings);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Image @__BuildControlImage2() {
            System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Image();
            this.Image2 = @__ctrl;
            // Every skinnable control here follows the same order: the skin is applied first, so
            // the explicit assignments after it take effect over the skin.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image2";
            // Icon shown at the start of the page heading. Its "~/" path is resolved against the
            // application root.
            @__ctrl.ImageUrl = "~/images/black-hosts-16.png";
            // Baseline alignment keeps the 16 px icon in line with the heading text next to it.
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock2() {
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            // Stored in the RadCodeBlock2 field, like the other named controls.
            this.RadCodeBlock2 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock2";
            // The block renders through __RenderRadCodeBlock2 instead of child controls, so its
            // text is produced fresh on every render.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.@__RenderRadCodeBlock2));
            return @__ctrl;
        }

        /// <summary>
        /// Writes the introductory sentence, with the session's Title value shown in bold inside
        /// single quotes. The parameterContainer argument is not used.
        /// </summary>
        private void @__RenderRadCodeBlock2(System.Web.UI.HtmlTextWriter @__w, System.Web.UI.Control parameterContainer) {
            @__w.Write("\r\n    To link the password <strong>'");
            // HtmlEncode turns markup characters into entities, so a title of "A<B" is written as
            // "A&lt;B" and appears as text. The value is read from Session at render time, after
            // page code has run.
            @__w.Write(System.Web.HttpUtility.HtmlEncode(this.Session["Title"]));
            @__w.Write("'</strong> to a Host and Password Reset Script, or Post Reset Script, please fill in the details below as appropriate.<br /><br />\r\n    ");
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab @__BuildControl__control19() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            // The strip's single tab; its caption comes from this Text value.
            @__ctrl.Text = "Script and Host Selection";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control18(Telerik.Web.UI.RadTabCollection @__ctrl) {
            Telerik.Web.UI.RadTab @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control19();
            @__ctrl.Add(@__ctrl2);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTabStrip @__BuildControlRadTabStrip1() {
            Telerik.Web.UI.RadTabStrip @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTabStrip();
            this.RadTabStrip1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadTabStrip1";
            // Tabs run along the top edge of the strip.
            @__ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(802D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.SelectedIndex = 0;
            // MultiPageID ties the strip to RadMultiPage1. The tab at index 0 and the page view at
            // index 0 are selected together.
            @__ctrl.MultiPageID = "RadMultiPage1";
            @__ctrl.Skin = "Metro";
            // With validation off, clicking a tab never runs validators, even when required fields
            // are empty.
            @__ctrl.CausesValidation = false;
            this.@__BuildControl__control18(@__ctrl.Tabs);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label @__BuildControlLabel4() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Label4 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label4";
            // Caption for the script combo. The markup added after it in HostDetailsPage appends a
            // requiredField asterisk.
            @__ctrl.Text = "Password Reset Script";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox @__BuildControlScripts() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            // The combo from which the password reset script is chosen.
            this.Scripts = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Scripts";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(483D, System.Web.UI.WebControls.UnitType.Pixel);
            // Choosing a script posts back at once. Because CausesValidation is false, that
            // postback skips validators, so server code can react to the choice before the rest of
            // the form is filled in.
            @__ctrl.AutoPostBack = true;
            // The open list grows to at most 300 px high and scrolls beyond that.
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CausesValidation = false;
            // The drop-down is 500 px wide, 17 px wider than the 483 px box, so longer
            // descriptions have more room when it is open.
            @__ctrl.DropDownWidth = new System.Web.UI.WebControls.Unit(500D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.NoWrap = true;
            // Contains filtering means that typing "res" keeps every item whose text has "res"
            // anywhere in it, not only at the start.
            @__ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains;
            // Only existing items can be chosen. Text typed into the box is used for filtering,
            // not accepted as a value.
            @__ctrl.AllowCustomText = false;
            @__ctrl.MarkFirstMatch = false;
            // When the items come from data binding, each item's text is taken from the
            // Description field of the source rows.
            @__ctrl.DataTextField = "Description";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label @__BuildControlLabel5() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Label5 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label5";
            @__ctrl.Text = "Dependency Name";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox @__BuildControlDependencyName() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            // Free-text name for the dependency, which sits next to the Dependency Type choice.
            this.DependencyName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "DependencyName";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(480D, System.Web.UI.WebControls.UnitType.Pixel);
            // The browser caps input at 100 characters.
            @__ctrl.MaxLength = 100;
            // Typing in this box never posts back; its value travels with the next postback
            // started by another control.
            @__ctrl.AutoPostBack = false;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label @__BuildControlLabel1() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Label1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label1";
            @__ctrl.Text = "Dependency Type";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control21() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            // The value is the same string as the text, so server code can read either one.
            @__ctrl.Value = "Ignore";
            // Ignore starts selected, so on first render the list always has exactly one
            // dependency type chosen.
            @__ctrl.Selected = true;
            @__ctrl.Text = "Ignore";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control22() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "Windows Service";
            @__ctrl.Text = "Windows Service";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control23() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "IIS Application Pool";
            @__ctrl.Text = "IIS Application Pool";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control24() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "Scheduled Task";
            @__ctrl.Text = "Scheduled Task";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control25() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "COM+ Component";
            @__ctrl.Text = "COM+ Component";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control20(System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            // Items are added in display order: Ignore, Windows Service, IIS Application Pool,
            // Scheduled Task, COM+ Component. Each item's value is its text.
            System.Web.UI.WebControls.ListItem @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control21();
            @__ctrl.Add(@__ctrl2);
            System.Web.UI.WebControls.ListItem @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control22();
            @__ctrl.Add(@__ctrl3);
            System.Web.UI.WebControls.ListItem @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control23();
            @__ctrl.Add(@__ctrl4);
            System.Web.UI.WebControls.ListItem @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control24();
            @__ctrl.Add(@__ctrl5);
            System.Web.UI.WebControls.ListItem @__ctrl6;
            @__ctrl6 = this.@__BuildControl__control25();
            @__ctrl.Add(@__ctrl6);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RadioButtonList @__BuildControlDependencyType() {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.DependencyType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "DependencyType";
            // Laid out in a single row.
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            @__ctrl.CausesValidation = false;
            // Any change of type posts back immediately and skips validators, since
            // CausesValidation is false.
            @__ctrl.AutoPostBack = true;
            this.@__BuildControl__control20(@__ctrl.Items);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox @__BuildControlHostName() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.HostName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            // HostName is also the trigger ID of one of the AJAX settings, so a postback started
            // by it goes through AJAX.
            @__ctrl.ID = "HostName";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            // Host names are limited to 100 characters in the browser.
            @__ctrl.MaxLength = 100;
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(18D, System.Web.UI.WebControls.UnitType.Pixel);
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("onkeydown", "if (event.keyCode == 13) { performSearch(); return false; }");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-top: 0px;");
            // The onkeydown attribute set just above makes Enter (key code 13) call the client
            // function performSearch, then return false. Returning false cancels the browser's
            // default form submit on Enter.
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox @__BuildControlHostTypes() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            this.HostTypes = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            // The ID is also the trigger of an AJAX setting, so a change re-renders this combo and
            // OperatingSystems.
            @__ctrl.ID = "HostTypes";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            // Picking a host type posts back at once, and validation is skipped because
            // CausesValidation is false.
            @__ctrl.AutoPostBack = true;
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CausesValidation = false;
            // The drop-down is 290 px wide, wider than the 200 px box, so longer type names fit.
            @__ctrl.DropDownWidth = new System.Web.UI.WebControls.Unit(290D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.NoWrap = true;
            // Typing filters the list to items that contain the typed text anywhere.
            @__ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains;
            @__ctrl.AllowCustomText = false;
            // First-match marking is off, so typing does not move the selection to the first
            // matching item.
            @__ctrl.MarkFirstMatch = false;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox @__BuildControlOperatingSystems() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            // Combo for choosing operating systems. It is refreshed whenever HostTypes triggers a
            // request.
            this.OperatingSystems = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "OperatingSystems";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            // Posts back when its selection changes, again without validation.
            @__ctrl.AutoPostBack = true;
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CausesValidation = false;
            @__ctrl.DropDownWidth = new System.Web.UI.WebControls.Unit(290D, System.Web.UI.WebControls.UnitType.Pixel);
            // CheckBoxes lets the user tick several operating systems at once instead of picking
            // one.
            @__ctrl.CheckBoxes = true;
            @__ctrl.NoWrap = true;
            // Shown in the box while nothing is ticked.
            @__ctrl.EmptyMessage = "-- Select OS --";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.LinkButton @__BuildControlSearchButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            // The trigger ID of the SearchButton AJAX setting, which refreshes the results list.
            this.SearchButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SearchButton";
            @__ctrl.CssClass = "stLink2";
            @__ctrl.Text = "Search";
            // Search skips validators, so a search can run while other fields on the form are
            // still empty.
            @__ctrl.CausesValidation = false;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control27() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            // First of three database server filters. Its Text is what the user sees next to the
            // check box.
            @__ctrl.Text = "SQL Server";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control28() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Text = "MySQL Server";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem @__BuildControl__control29() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Text = "Oracle Server";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControl__control26(System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            // Adds the filters in the order SQL Server, MySQL Server, Oracle Server. Because more
            // than one can be ticked, several may be selected at once.
            System.Web.UI.WebControls.ListItem @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control27();
            @__ctrl.Add(@__ctrl2);
            System.Web.UI.WebControls.ListItem @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control28();
            @__ctrl.Add(@__ctrl3);
            System.Web.UI.WebControls.ListItem @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control29();
            @__ctrl.Add(@__ctrl4);
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.CheckBoxList @__BuildControlAdditionalFilters() {
            System.Web.UI.WebControls.CheckBoxList @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBoxList();
            this.AdditionalFilters = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AdditionalFilters";
            // The check boxes are laid out in a single row.
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            this.@__BuildControl__control26(@__ctrl.Items);
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadListBox @__BuildControlSearchResultsListBox() {
            Telerik.Web.UI.RadListBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadListBox();
            // List that shows the host search results. It is the only control refreshed by a
            // search.
            this.SearchResultsListBox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SearchResultsListBox";
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(270D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(335D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Skin = "Metro";
            // Several hosts can be selected at once.
            @__ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple;
            // Items are kept sorted in ascending order of their text.
            @__ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadButton @__BuildControlGrantViewButton() {
            Telerik.Web.UI.RadButton @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadButton();
            // The ">>" button between the two lists, rendered just above "<<".
            this.GrantViewButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GrantViewButton";
            // Fixed at 20 px wide, enough for the two-character caption.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Skin = "Metro";
            @__ctrl.Text = ">>";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-bottom: 5px; margin-left: 2px;");
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadButton @__BuildControlRevokeViewButton() {
            Telerik.Web.UI.RadButton @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadButton();
            // The "<<" button, rendered just under the ">>" button.
            this.RevokeViewButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RevokeViewButton";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Skin = "Metro";
            @__ctrl.Text = "<<";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-left: 2px;");
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadListBox @__BuildControlSelectedHostsListBox() {
            Telerik.Web.UI.RadListBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadListBox();
            // List headed "Applied to Host(s)" in the page markup.
            this.SelectedHostsListBox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SelectedHostsListBox";
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(270D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(335D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Skin = "Metro";
            @__ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple;
            // Unlike the results list, this list posts back when its selection changes, and it
            // skips validators.
            @__ctrl.AutoPostBack = true;
            // Sorted ascending like the results list, so both lists order hosts the same way.
            @__ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending;
            @__ctrl.CausesValidation = false;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadPageView @__BuildControlHostDetailsPage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            // The one page view inside RadMultiPage1. It holds the whole script and host form.
            this.HostDetailsPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "HostDetailsPage";
            System.Web.UI.WebControls.Label @__ctrl2;
            System.Web.UI.WebControls.LinkButton @__ctrl3;
            System.Web.UI.WebControls.CheckBoxList @__ctrl4;
            Telerik.Web.UI.RadListBox @__ctrl5;
            Telerik.Web.UI.RadButton @__ctrl6;
            Telerik.Web.UI.RadButton @__ctrl7;
            Telerik.Web.UI.RadListBox @__ctrl8;
            Telerik.Web.UI.RadComboBox @__ctrl9;
            System.Web.UI.WebControls.Label @__ctrl10;
            System.Web.UI.WebControls.TextBox @__ctrl11;
            System.Web.UI.WebControls.Label @__ctrl12;
            System.Web.UI.WebControls.RadioButtonList @__ctrl13;
            System.Web.UI.WebControls.TextBox @__ctrl14;
            Telerik.Web.UI.RadComboBox @__ctrl15;
            Telerik.Web.UI.RadComboBox @__ctrl16;
            // Children are appended below in render order, which differs from the order of the
            // local declarations above. Moving an AddParsedSubObject call moves that control in
            // the output HTML.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Static markup before the first label comes from the string resource, at offset 1256
            // with length 462. That offset is right after RadCodeBlock1's slice, since 0 + 1256 =
            // 1256.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(1256, 462, true));
            @__ctrl2 = this.@__BuildControlLabel4();
            @__parser.AddParsedSubObject(@__ctrl2);
            // The asterisk span sits right after the script label and marks that field as required
            // in the display.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<span class=\"requiredField\">*</span>\r\n                        </td>\r\n                        <td style=\"height: 25px;\">\r\n                            "));
            @__ctrl9 = this.@__BuildControlScripts();
            @__parser.AddParsedSubObject(@__ctrl9);
            // The next slice starts at 1256 + 462 = 1718 and is 916 characters long.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(1718, 916, true));
            @__ctrl10 = this.@__BuildControlLabel5();
            @__parser.AddParsedSubObject(@__ctrl10);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                            <td style=\"height: 25px;\">"));
            @__ctrl11 = this.@__BuildControlDependencyName();
            @__parser.AddParsedSubObject(@__ctrl11);
            // The offset follows on from the previous slice: 1718 + 916 = 2634, here with 338
            // characters.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(2634, 338, true));
            @__ctrl12 = this.@__BuildControlLabel1();
            @__parser.AddParsedSubObject(@__ctrl12);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                            <td style=\"height: 30px;\">\r\n                                "));
            @__ctrl13 = this.@__BuildControlDependencyType();
            @__parser.AddParsedSubObject(@__ctrl13);
            // The offset again follows on: 2634 + 338 = 2972, with 676 characters, and leads into
            // the host search row.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(2972, 676, true));
            @__ctrl14 = this.@__BuildControlHostName();
            @__parser.AddParsedSubObject(@__ctrl14);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                        </td>\r\n                        <td style=\"vertical-align: top; width: 20px;\">&nbsp;</td>\r\n                        <td style=\"vertical-align: top;\">\r\n                            Host Type : &nbsp;\r\n                            "));
            @__ctrl15 = this.@__BuildControlHostTypes();
            @__parser.AddParsedSubObject(@__ctrl15);
            // The last slice starts at 2972 + 676 = 3648 and is 258 characters long, so the
            // resource is used up to 3906.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(3648, 258, true));
            @__ctrl16 = this.@__BuildControlOperatingSystems();
            @__parser.AddParsedSubObject(@__ctrl16);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                        </td>\r\n                        <td style=\"vertical-align: top; width: 20px;\">&nbsp;</td>\r\n                        <td style=\"vertical-align: middle;\"><br />\r\n                            "));
            @__ctrl3 = this.@__BuildControlSearchButton();
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                        </td>\r\n                    </tr>\r\n\r\n                </table>\r\n                     "));
            // The database filters come after the search row and before the two host lists.
            @__ctrl4 = this.@__BuildControlAdditionalFilters();
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                     <br />\r\n                    <table>\r\n                        <tr>\r\n                            <td style=\"vertical-align: top;\"><b>Hosts Search Results</b>\r\n                                "));
            @__ctrl5 = this.@__BuildControlSearchResultsListBox();
            @__parser.AddParsedSubObject(@__ctrl5);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                            <td>\r\n                                "));
            // The ">>" and "<<" buttons are placed in the middle cell between the results list and
            // the applied hosts list.
            @__ctrl6 = this.@__BuildControlGrantViewButton();
            @__parser.AddParsedSubObject(@__ctrl6);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                "));
            @__ctrl7 = this.@__BuildControlRevokeViewButton();
            @__parser.AddParsedSubObject(@__ctrl7);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                            <td style=\"vertical-align: top;\"><b>Applied to Host(s)</b>\r\n                                    "));
            // The applied hosts list fills the right-hand cell of the same row.
            @__ctrl8 = this.@__BuildControlSelectedHostsListBox();
            @__parser.AddParsedSubObject(@__ctrl8);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                        </tr>\r\n                    </table>\r\n                </div>\r\n            </fieldset>\r\n                </div>\r\n            </div>\r\n        "));
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadMultiPage @__BuildControlRadMultiPage1() {
            Telerik.Web.UI.RadMultiPage @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadMultiPage();
            // Stored in the RadMultiPage1 field. Its ID must match the tab strip's MultiPageID for
            // the tab to switch views.
            this.RadMultiPage1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadMultiPage1";
            // Starts on the page view at index 0, matching the tab strip's SelectedIndex.
            @__ctrl.SelectedIndex = 0;
            // 800 px wide, sitting under the 802 px tab strip.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(800D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CssClass = "multiPage";
            Telerik.Web.UI.RadPageView @__ctrl2;
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n     <!-- Beginning of Host Details Tab -->\r\n\r\n         "));
            // The single page view is the only control child of the multipage. The literals around
            // it are HTML comments.
            @__ctrl2 = this.@__BuildControlHostDetailsPage();
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n        <!-- End of Host Details Tab -->\r\n     "));
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.LinkButton @__BuildControlSaveButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.SaveButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SaveButton";
            @__ctrl.CssClass = "stLink2";
            // No CausesValidation is set, so the LinkButton default of true applies: validators
            // run on Save, unlike Cancel, Search and the other postback controls here.
            @__ctrl.Text = "Save";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.LinkButton @__BuildControlCancelButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.CancelButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CancelButton";
            @__ctrl.CssClass = "stLink2";
            // Cancel skips validators, so it works even when required fields are empty.
            @__ctrl.CausesValidation = false;
            @__ctrl.Text = "Cancel";
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadAjaxLoadingPanel @__BuildControlRadAjaxLoadingPanel1() {
            Telerik.Web.UI.RadAjaxLoadingPanel @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadAjaxLoadingPanel();
            // Stored in a field, and referred to by the ID RadAjaxLoadingPanel1 in two of the AJAX
            // settings.
            this.RadAjaxLoadingPanel1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadAjaxLoadingPanel1";
            // The panel itself is 50 by 50 px.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(50D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(50D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Skin = "Metro";
            @__ctrl.EnableSkinTransparency = true;
            // With skin transparency on and a BackgroundTransparency of 100, the panel's
            // background is fully transparent, so only its loading indicator shows.
            @__ctrl.BackgroundTransparency = 100;
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadAjaxPanel @__BuildControlMainPanel() {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadAjaxPanel();
            // Stored in the MainPanel field. Its ID is both a trigger and an updated control in
            // the first AJAX setting.
            this.MainPanel = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "MainPanel";
            // Fills the whole of its container in both width and height.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(100D, System.Web.UI.WebControls.UnitType.Percentage);
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(100D, System.Web.UI.WebControls.UnitType.Percentage);
            // The inline style added below gives the panel overflow: auto, so content larger than
            // the panel scrolls.
            @__ctrl.CssClass = "mainPanel";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "overflow: auto;");
            Telerik.Web.UI.RadCodeBlock @__ctrl2;
            Telerik.Web.UI.RadTabStrip @__ctrl3;
            Telerik.Web.UI.RadMultiPage @__ctrl4;
            System.Web.UI.WebControls.LinkButton @__ctrl5;
            System.Web.UI.WebControls.LinkButton @__ctrl6;
            Telerik.Web.UI.RadAjaxLoadingPanel @__ctrl7;
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Opens the inner containers and the title div. The title image and the heading text
            // follow inside that div.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        <div id=\"innerPageContainer\" class=\"innerPageContainer\" style=\"overflow: visible;\">\r\n            <div id=\"paddingContainer\" class=\"paddingContainer\">\r\n         <div class=\"title\">"));
            System.Web.UI.WebControls.Image @__ctrl8;
            @__ctrl8 = this.@__BuildControlImage2();
            @__parser.AddParsedSubObject(@__ctrl8);
            // Finishes the heading text, closes the title div and draws a 330 px rule under it.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("&nbsp;Link to Host & Password Reset Script</div> \r\n    <div class=\"line\" style=\"width: 330px;\"></div>  \r\n\r\n    "));
            // The session-dependent introductory sentence comes before the tab strip.
            @__ctrl2 = this.@__BuildControlRadCodeBlock2();
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            @__ctrl3 = this.@__BuildControlRadTabStrip1();
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n    "));
            @__ctrl4 = this.@__BuildControlRadMultiPage1();
            @__parser.AddParsedSubObject(@__ctrl4);
            // Opens the right-aligned table row that holds the Save and Cancel buttons.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        \r\n        <table style=\"border: 0px; width: 805px; padding-top: 5px;\">\r\n        <tr>\r\n            <td style=\"text-align: right;\">\r\n                "));
            @__ctrl5 = this.@__BuildControlSaveButton();
            @__parser.AddParsedSubObject(@__ctrl5);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                "));
            @__ctrl6 = this.@__BuildControlCancelButton();
            @__parser.AddParsedSubObject(@__ctrl6);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n            </td>\r\n         </tr>\r\n        </table>\r\n        </div>\r\n\r\n         "));
            // The loading panel is placed inside MainPanel, after the button table, so it renders
            // as part of MainPanel's output.
            @__ctrl7 = this.@__BuildControlRadAjaxLoadingPanel1();
            @__parser.AddParsedSubObject(@__ctrl7);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n         </div>\r\n        "));
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1() {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            // The page's server form. Every postback control on the page sits inside it.
            @__ctrl.ID = "form1";
            Telerik.Web.UI.RadScriptManager @__ctrl2;
            Telerik.Web.UI.RadAjaxManager @__ctrl3;
            Telerik.Web.UI.RadAjaxPanel @__ctrl4;
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            // The script manager is the form's first control, ahead of the AJAX manager and
            // MainPanel.
            @__ctrl2 = this.@__BuildControlRadScriptManager1();
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            // The AJAX manager comes next. It carries the four refresh rules built in
            // __BuildControl__control4.
            @__ctrl3 = this.@__BuildControlRadAjaxManager1();
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n    <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n        "));
            // MainPanel is placed inside the outerPageContainer div opened by the literal just
            // before it.
            @__ctrl4 = this.@__BuildControlMainPanel();
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        </div>\r\n    "));
            return @__ctrl;
        }

        /// <summary>
        /// Build Control Tree.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void @__BuildControlTree(passwords_shared_linkscript_aspx @__ctrl) {
            // View state is always encrypted, whether or not any control asks for it.
            @__ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            // Called before any control is created, so the request's culture is already set while
            // the tree is built.
            this.InitializeCulture();
            System.Web.UI.HtmlControls.HtmlHead @__ctrl2;
            System.Web.UI.HtmlControls.HtmlForm @__ctrl3;
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Writes the doctype and the opening html tag ahead of the head control.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            @__ctrl2 = this.@__BuildControlHead1();
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n<body>\r\n    "));
            // The form is the only server control in the body.
            @__ctrl3 = this.@__BuildControlform1();
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n</body>\r\n</html>\r\n"));
        }

        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void FrameworkInitialize() {
            // Base setup runs first. The page-specific steps follow in a fixed order.
            base.FrameworkInitialize();
            // Points the page at the shared resource at offset 0. This must come before
            // __BuildControlTree, because the resource-based literals read from the resource while
            // they are created.
            this.SetStringResourcePointer(global::ASP.passwords_shared_linkscript_aspx.@__stringResource, 0);
            // Builds the whole control tree into this page instance.
            this.@__BuildControlTree(this);
            // Attaches the dependency list that the constructor prepared once.
            this.AddWrappedFileDependencies(global::ASP.passwords_shared_linkscript_aspx.@__fileDependencies);
            // Turns on request validation, so Form, QueryString and Cookies values are checked for
            // dangerous markup when page code first reads them.
            this.Request.ValidateInput();
        }

        /// <summary>
        /// GetTypeHashCode.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        public override int GetTypeHashCode() {
            // Returns a fixed value that does not depend on instance state.
            return -1649539820;
        }

        /// <summary>
        /// ProcessRequest.
        /// </summary>
        /// <remarks>
        /// Auto-generated method.
        /// </remarks>
        [System.Diagnostics.DebuggerNonUserCode()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            // Adds nothing of its own; the request goes through the base Page processing
            // unchanged.
            base.ProcessRequest(context);
        }
    }
}
