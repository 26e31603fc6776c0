/*
 * Builds the control tree for a screen-options preferences page and renders it. The tree has a
 * head with stylesheets, scripts and two code blocks. It has a form holding a five-tab settings
 * panel, a block of server-only hidden fields, display-none text boxes for client script, and Save
 * and Cancel links. FrameworkInitialize points the page at the shared string resource and then
 * calls __BuildControlTree, which calls __BuildControlHead1 and __BuildControlform1; these call
 * the smaller builders depth first, and the named builders store their control in the page field
 * of the same name before a parent adds it. The first constructor run loads the string resource
 * and file dependencies into static fields, and later instances reuse them. Markup between
 * controls comes from literal strings and from byte ranges of the resource, which run back to back
 * from offset 0 to offset 7888.
 */
namespace ASP {
    
    
    /// <summary>
    ///preferences_screenoptionspasswords_aspx 的类
    ///</summary>
    public class preferences_screenoptionspasswords_aspx : preferences_screenoptionspasswords {
        /// <summary>
        /// Starts false and is set true at the end of the first constructor run. While it is false,
        /// the next instance built loads the string resource and the wrapped file dependencies into
        /// the two static fields below. Because it is static, every instance of this page type in
        /// the application domain shares it, so the loading happens once and not on every request.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        ///页面的 UTF-8 编码字符串资源
        ///</summary>
        private static object @__stringResource;
        
        /// <summary>
        ///此页的已包装文件依赖项列表
        ///</summary>
        private static object @__fileDependencies;
        
        /// <summary>
        ///preferences_screenoptionspasswords_aspx 的默认构造函数
        ///</summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public preferences_screenoptionspasswords_aspx() {
            // Set on every instance, unlike the static data below. App-relative URLs such as the
            // '~/images/...' and '~/App_Themes/...' values set later are resolved against this
            // path.
            this.AppRelativeVirtualPath = "~/preferences/screenoptionspasswords.aspx";
            // Only the first instance takes this branch. Later instances skip straight to
            // FrameworkInitialize, which reads the static fields this branch filled.
            if ((global::ASP.preferences_screenoptionspasswords_aspx.@__initialized == false)) {
                // FrameworkInitialize passes this object to SetStringResourcePointer before any
                // builder calls CreateResourceBasedLiteralControl or WriteUTF8ResourceString.
                // Construction always comes before initialization, so the resource is loaded
                // before it is first read.
                global::ASP.preferences_screenoptionspasswords_aspx.@__stringResource = this.ReadStringResource();
                // The array holds exactly two paths: the markup file and the VB code file.
                // FrameworkInitialize attaches the wrapped form to each response, so any cached
                // output of the page depends on both files.
                string[] dependencies = new string[2];
                dependencies[0] = "~/preferences/screenoptionspasswords.aspx";
                dependencies[1] = "~/preferences/screenoptionspasswords.aspx.vb";
                global::ASP.preferences_screenoptionspasswords_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                // The flag is set only after both reads succeed. If either read throws, the flag
                // stays false and the next construction tries the loading again.
                global::ASP.preferences_screenoptionspasswords_aspx.@__initialized = true;
            }
        }
        
        /// <summary>
        /// Returning false turns off the wiring of page event handlers by method name, such as
        /// Page_Load. Page events therefore reach only handlers that are attached explicitly; none
        /// of the builders here attaches a server event handler.
        /// </summary>
        protected override bool @SupportAutoEvents {
            get {
                return false;
            }
        }
        
        /// <summary>
        /// Builds the first stylesheet link in the head. HtmlLink resolves the '~' href against the
        /// application root when it renders. The rel and type values go through IAttributeAccessor,
        /// so they are written out as plain attributes. The link is added before Menu.Metro.css, so
        /// where both sheets have rules of equal specificity, the later sheet wins.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control2() {
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlLink();
            // Because the value starts with '~', the rendered href stays correct when the
            // application is hosted under a virtual directory.
            @__ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the second stylesheet link, in the same way as the first. Its place after the
        /// first link in __BuildControlHead1 lets its rules override earlier ones of equal
        /// specificity. It is not stored in any field, so page code can reach it only through the
        /// head's Controls collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control3() {
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/Menu.Metro.css";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates a title element with no text. Unless page code assigns a title before render, an
        /// empty title tag is written into the head.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control4() {
            global::System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlTitle();
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates an empty literal and keeps it in the litHead field, so page code can add extra
        /// head markup at run time. Left unset, it renders nothing. It sits after the title and
        /// before the two code blocks.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Literal @__BuildControllitHead() {
            global::System.Web.UI.WebControls.Literal @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Literal();
            // The field is assigned before the ID is set. Both are done before the head adds the
            // control, so by the time the tree is complete, page code can use either the field or
            // FindControl("litHead").
            this.@litHead = @__ctrl;
            @__ctrl.ID = "litHead";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds an unnamed code block for the head. It has no child controls. Instead it gets a
        /// render delegate, so __Render__control5 produces its whole output at render time, when
        /// the web resource URL below can be worked out for the current request.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadCodeBlock @__BuildControl__control5() {
            global::Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadCodeBlock();
            // With a render method delegate set, the block renders only what the delegate writes;
            // anything else added to the block's Controls would be passed to the delegate as
            // parameterContainer and not rendered by itself.
            @__ctrl.SetRenderMethodDelegate(new global::System.Web.UI.RenderMethod(this.@__Render__control5));
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes three pieces in order. First come resource bytes from offset 0 with length 349.
        /// Then comes a URL for an image embedded in the assembly that holds RadGrid. Last come
        /// bytes from offset 349 with length 996, ending at offset 1345. The URL is built per
        /// request by SkinRegistrar from the page and the type, so it is not fixed text and cannot
        /// be moved into the resource.
        /// </summary>
        private void @__Render__control5(global::System.Web.UI.HtmlTextWriter @__w, global::System.Web.UI.Control parameterContainer) {
            this.WriteUTF8ResourceString(@__w, 0, 349, true);
            // typeof(RadGrid) selects the assembly that the embedded resource is looked up in. The
            // string is the embedded resource name, so it must match the resource name in that
            // assembly exactly.
            @__w.Write(global::Telerik.Web.SkinRegistrar.GetWebResourceUrl(this.Page, typeof(global::Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"));
            this.WriteUTF8ResourceString(@__w, 349, 996, true);
        }
        
        /// <summary>
        /// Builds the named code block RadCodeBlock1. Its only job is to put one server-side value
        /// into head markup through its render delegate. Keeping it in the RadCodeBlock1 field lets
        /// page code and AJAX settings refer to it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock1() {
            global::Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadCodeBlock();
            this.@RadCodeBlock1 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock1";
            @__ctrl.SetRenderMethodDelegate(new global::System.Web.UI.RenderMethod(this.@__RenderRadCodeBlock1));
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes resource bytes from offset 1345 with length 2505, ending at 3850. Then it writes
        /// the ClientID of PasswordListsListBox, then bytes from offset 3850 with length 1414,
        /// ending at 5264. ClientID is read during render, after the list box has been placed in
        /// its naming containers, so the markup gets the id the browser sees, which may differ from
        /// the plain ID. The list box is built later, under the form, but its field is set before
        /// rendering starts because the whole tree is built first.
        /// </summary>
        private void @__RenderRadCodeBlock1(global::System.Web.UI.HtmlTextWriter @__w, global::System.Web.UI.Control parameterContainer) {
            this.WriteUTF8ResourceString(@__w, 1345, 2505, true);
            // If this line were removed or moved outside the two resource ranges, whatever those
            // bytes wrap around the id would no longer line up with it.
            @__w.Write(this.PasswordListsListBox.ClientID);
            this.WriteUTF8ResourceString(@__w, 3850, 1414, true);
        }
        
        /// <summary>
        /// Builds the head. All child builders run first, and then the children are added in render
        /// order. The render order is: the two stylesheet links, a literal with two script tags,
        /// the title, litHead, and the two code blocks.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlHead @__BuildControlHead1() {
            global::System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            // The head control is created with the tag name "head", which is the element it
            // renders.
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlHead("head");
            this.@Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control2();
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control3();
            global::System.Web.UI.HtmlControls.HtmlTitle @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control4();
            global::System.Web.UI.WebControls.Literal @__ctrl5;
            @__ctrl5 = this.@__BuildControllitHead();
            global::Telerik.Web.UI.RadCodeBlock @__ctrl6;
            @__ctrl6 = this.@__BuildControl__control5();
            global::Telerik.Web.UI.RadCodeBlock @__ctrl7;
            @__ctrl7 = this.@__BuildControlRadCodeBlock1();
            // AddParsedSubObject appends each child to the head's Controls collection in turn, so
            // the order of the calls below is the order in which the head renders.
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            // These script paths start at '/' and not '~', so the browser resolves them from the
            // site root and the server does not rewrite them. jQuery comes before the second
            // script and before both code blocks, so any later head script that uses jQuery finds
            // it already loaded.
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.9.1.min.js\"></script>\r\n" +
                        "<script type=\"text/javascript\" src=\"/App_JScript/cs_library-7623.min.js\"></script>\r" +
                        "\n"));
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(@__ctrl5);
            @__parser.AddParsedSubObject(@__ctrl6);
            @__parser.AddParsedSubObject(@__ctrl7);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the script manager. AsyncPostBackTimeout is measured in seconds, so 3600 lets an
        /// asynchronous postback run for up to 60 minutes before it times out on the client.
        /// __BuildControlform1 adds it as the form's first child, ahead of the AJAX manager and
        /// panel that come after it in the form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadScriptManager @__BuildControlRadScriptManager1() {
            global::Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadScriptManager();
            this.@RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            // 3600 seconds divided by 60 is 60 minutes. The timeout applies to asynchronous
            // postbacks only; full postbacks are not affected by it.
            @__ctrl.AsyncPostBackTimeout = 3600;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the AJAX manager. ApplyStyleSheetSkin is called before the ID and the other
        /// settings, so anything set afterwards overrides a value from a theme skin.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadAjaxManager @__BuildControlRadAjaxManager1() {
            global::Telerik.Web.UI.RadAjaxManager @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadAjaxManager();
            this.@RadAjaxManager1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadAjaxManager1";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("AsyncPostBackTimeout", "3600");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the heading icon that MainPanel places just before the 'Screen Options' text.
        /// Baseline alignment puts the bottom of the image on the text baseline.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage2() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image2";
            @__ctrl.ImageUrl = "~/images/black-screen-options-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.Baseline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the icon inside the UserAccountPolicyLabel div. It keeps the default Visible
        /// value, so it renders exactly when that div does.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage11() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image11 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image11";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a server-side div that starts hidden. With Visible false, none of its contents
        /// render: not the line break, not Image11, and not the resource text at offset 5264 with
        /// length 276. They stay hidden until page code sets Visible to true. Hiding a server
        /// control drops its markup completely, unlike a CSS display setting.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlGenericControl @__BuildControlUserAccountPolicyLabel() {
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.@UserAccountPolicyLabel = @__ctrl;
            @__ctrl.ID = "UserAccountPolicyLabel";
            // Because the div is hidden, its children's state still exists on the server, so page
            // code can change Image11 or the div before making the div visible.
            @__ctrl.Visible = false;
            global::System.Web.UI.WebControls.Image @__ctrl8;
            @__ctrl8 = this.@__BuildControlImage11();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                <br />\r\n                "));
            @__parser.AddParsedSubObject(@__ctrl8);
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(5264, 276, true));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first of the five tabs that __BuildControl__control6 adds to RadTabStrip1.
        /// The tabs carry only text. They are paired with the page views of RadMultiPage1 by
        /// position, so this tab at index 0 shows PasswordsColumnPage.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab @__BuildControl__control7() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Password Columns";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the tab at index 1. It is paired by position with PasswordSettingsPage, which
        /// holds the filter and header checkboxes and the records-per-page box for the passwords
        /// grid.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab @__BuildControl__control8() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Passwords Grid";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the tab at index 2, paired by position with RecentActivityPage and its
        /// visibility, header and records-per-page settings.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab @__BuildControl__control9() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Recent Activity Grid";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the tab at index 3, paired with PagerStylePage, which holds the paging-style
        /// radio buttons and their preview images.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab @__BuildControl__control10() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Grid Paging Style";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the tab at index 4, the last tab, paired with ChartSettingsPage. Because pairing
        /// goes by position, inserting a tab anywhere other than at the end shifts every later tab
        /// onto a different page view unless a page view is inserted at the same index.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab @__BuildControl__control11() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Chart Settings";
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the tab collection that __BuildControlRadTabStrip1 passes in. All five tab
        /// builders run before any Add, so if a tab builder throws, no tabs have been added yet.
        /// The order of the Add calls fixes the tab indexes from 0 to 4.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control6(global::Telerik.Web.UI.RadTabCollection @__ctrl) {
            global::Telerik.Web.UI.RadTab @__ctrl9;
            @__ctrl9 = this.@__BuildControl__control7();
            global::Telerik.Web.UI.RadTab @__ctrl10;
            @__ctrl10 = this.@__BuildControl__control8();
            global::Telerik.Web.UI.RadTab @__ctrl11;
            @__ctrl11 = this.@__BuildControl__control9();
            global::Telerik.Web.UI.RadTab @__ctrl12;
            @__ctrl12 = this.@__BuildControl__control10();
            global::Telerik.Web.UI.RadTab @__ctrl13;
            @__ctrl13 = this.@__BuildControl__control11();
            @__ctrl.Add(@__ctrl9);
            @__ctrl.Add(@__ctrl10);
            @__ctrl.Add(@__ctrl11);
            @__ctrl.Add(@__ctrl12);
            @__ctrl.Add(@__ctrl13);
        }
        
        /// <summary>
        /// Builds the tab strip. MultiPageID links the strip to RadMultiPage1 by ID text, so
        /// renaming that control without changing this string breaks the tab-to-page switching. The
        /// strip is 808 pixels wide and the multipage below it is 806.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTabStrip @__BuildControlRadTabStrip1() {
            global::Telerik.Web.UI.RadTabStrip @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTabStrip();
            this.@RadTabStrip1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadTabStrip1";
            @__ctrl.Orientation = global::Telerik.Web.UI.TabStripOrientation.HorizontalTop;
            // Index 0 matches the SelectedIndex of RadMultiPage1. If the two values differ, the
            // first load highlights one tab while showing another tab's page.
            @__ctrl.SelectedIndex = 0;
            @__ctrl.MultiPageID = "RadMultiPage1";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(808, global::System.Web.UI.WebControls.UnitType.Pixel);
            // The tabs are added after Skin and Width are set, through the Tabs collection of this
            // same strip. Each tab also applies the page's stylesheet skin inside its own builder.
            this.@__BuildControl__control6(@__ctrl.Tabs);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the 'Show All' link. In the browser it first calls showLoadingAnimation2(). The
        /// script does not return false, so the link's postback follows. CausesValidation false
        /// lets the postback go ahead even when validators on the page would fail. Because it sits
        /// inside MainPanel, the AJAX panel handles its postback.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton @__BuildControlShowAllPLButton() {
            global::System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
            this.@ShowAllPLButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ShowAllPLButton";
            @__ctrl.CssClass = "stLink";
            @__ctrl.CausesValidation = false;
            // The postback script for the link is appended after this text, so the function must
            // not stop execution if the postback is to happen.
            @__ctrl.OnClientClick = "showLoadingAnimation2();";
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("Show All"));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the 'Select All' link. Its client script ends with 'return false', which cancels
        /// the link's postback. Selecting therefore happens only in the browser through
        /// selectAllItems(), and the server sees the ticked items only with the next real postback.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton @__BuildControlLinkButton1() {
            global::System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
            this.@LinkButton1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "LinkButton1";
            @__ctrl.CssClass = "stLink";
            @__ctrl.CausesValidation = false;
            @__ctrl.OnClientClick = "selectAllItems(); return false;";
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("Select All"));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a loading image. It is hidden with an inline display: none and not with Visible
        /// false, so the img tag still reaches the browser and client script can show it without a
        /// round trip. Its inline style floats it right with a 2-pixel top margin and 7-pixel right
        /// padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlLoadingAnimation2() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@LoadingAnimation2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "LoadingAnimation2";
            // The border style and a zero-pixel width are both set, so no border shows around the
            // image whatever the skin supplies.
            @__ctrl.BorderStyle = global::System.Web.UI.WebControls.BorderStyle.None;
            @__ctrl.BorderWidth = new global::System.Web.UI.WebControls.Unit(0, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.ImageUrl = "~/images/loading.gif";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "position: relative; float: right; margin-top: 2px; padding-right: 7px; display:" +
                    " none;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first column choice, 'Title'. With Enabled false and Checked true, it is
        /// shown ticked and the user cannot clear it from the list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control13() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Title";
            @__ctrl.Value = "Title";
            // Disabling the item only blocks user interaction. Page code can still change Checked
            // on the server.
            @__ctrl.Enabled = false;
            @__ctrl.Checked = true;
            return @__ctrl;
        }
        
        /// <summary>
        /// From this item on, the items are enabled and unchecked, so any ticks come from the user
        /// or from page code. Value is the key without spaces ('UserName'), and Text is the label
        /// shown. Code that stores or compares selections must use Value.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control14() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "User Name";
            @__ctrl.Value = "UserName";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control15() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Description";
            @__ctrl.Value = "Description";
            return @__ctrl;
        }
        
        /// <summary>
        /// 'AccountType' is also the prefix of the hidden AccountType_Visible checkbox built under
        /// the form. The same key-plus-suffix naming holds for every column item except Title.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control16() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Account Type";
            @__ctrl.Value = "AccountType";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control17() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "URL";
            @__ctrl.Value = "URL";
            return @__ctrl;
        }
        
        /// <summary>
        /// 'Password' as a value here is a column key. Password_Visible is the hidden flag named
        /// after it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control18() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Password";
            @__ctrl.Value = "Password";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control19() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Password Strength";
            @__ctrl.Value = "PasswordStrength";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control20() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Expiry Date";
            @__ctrl.Value = "ExpiryDate";
            return @__ctrl;
        }
        
        /// <summary>
        /// Ten generic field items follow, with values GenericField1 to GenericField10. Each number
        /// is shared with a hidden GenericFieldN_Visible checkbox, a GenericFieldN_Label text box
        /// and a GenericFieldNFieldType text box under the form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control21() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 1";
            @__ctrl.Value = "GenericField1";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control22() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 2";
            @__ctrl.Value = "GenericField2";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control23() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 3";
            @__ctrl.Value = "GenericField3";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control24() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 4";
            @__ctrl.Value = "GenericField4";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control25() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 5";
            @__ctrl.Value = "GenericField5";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control26() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 6";
            @__ctrl.Value = "GenericField6";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control27() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 7";
            @__ctrl.Value = "GenericField7";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control28() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 8";
            @__ctrl.Value = "GenericField8";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control29() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 9";
            @__ctrl.Value = "GenericField9";
            return @__ctrl;
        }
        
        /// <summary>
        /// 'GenericField10' is the last item and the longest key. Code that takes the number from
        /// the key must allow two digits, so 10 is not read as 1.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBoxItem @__BuildControl__control30() {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Generic Field 10";
            @__ctrl.Value = "GenericField10";
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the column items in display order. The count is 8 named items (Title, User Name,
        /// Description, Account Type, URL, Password, Password Strength, Expiry Date) plus 10
        /// generic items, which gives 18 and matches the 18 Add calls below. Every item is built
        /// before any is added, so the Add order alone sets the item indexes 0 to 17.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control12(global::Telerik.Web.UI.RadListBoxItemCollection @__ctrl) {
            global::Telerik.Web.UI.RadListBoxItem @__ctrl31;
            @__ctrl31 = this.@__BuildControl__control13();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl32;
            @__ctrl32 = this.@__BuildControl__control14();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl33;
            @__ctrl33 = this.@__BuildControl__control15();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl34;
            @__ctrl34 = this.@__BuildControl__control16();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl35;
            @__ctrl35 = this.@__BuildControl__control17();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl36;
            @__ctrl36 = this.@__BuildControl__control18();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl37;
            @__ctrl37 = this.@__BuildControl__control19();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl38;
            @__ctrl38 = this.@__BuildControl__control20();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl39;
            @__ctrl39 = this.@__BuildControl__control21();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl40;
            @__ctrl40 = this.@__BuildControl__control22();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl41;
            @__ctrl41 = this.@__BuildControl__control23();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl42;
            @__ctrl42 = this.@__BuildControl__control24();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl43;
            @__ctrl43 = this.@__BuildControl__control25();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl44;
            @__ctrl44 = this.@__BuildControl__control26();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl45;
            @__ctrl45 = this.@__BuildControl__control27();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl46;
            @__ctrl46 = this.@__BuildControl__control28();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl47;
            @__ctrl47 = this.@__BuildControl__control29();
            global::Telerik.Web.UI.RadListBoxItem @__ctrl48;
            @__ctrl48 = this.@__BuildControl__control30();
            @__ctrl.Add(@__ctrl31);
            @__ctrl.Add(@__ctrl32);
            @__ctrl.Add(@__ctrl33);
            @__ctrl.Add(@__ctrl34);
            @__ctrl.Add(@__ctrl35);
            @__ctrl.Add(@__ctrl36);
            @__ctrl.Add(@__ctrl37);
            @__ctrl.Add(@__ctrl38);
            @__ctrl.Add(@__ctrl39);
            @__ctrl.Add(@__ctrl40);
            @__ctrl.Add(@__ctrl41);
            @__ctrl.Add(@__ctrl42);
            @__ctrl.Add(@__ctrl43);
            @__ctrl.Add(@__ctrl44);
            @__ctrl.Add(@__ctrl45);
            @__ctrl.Add(@__ctrl46);
            @__ctrl.Add(@__ctrl47);
            @__ctrl.Add(@__ctrl48);
        }
        
        /// <summary>
        /// Builds the checkbox list of the 18 columns. It is 250 by 260 pixels, with the border
        /// removed through both the style and a zero width. The items are added last, through the
        /// Items collection passed to __BuildControl__control12, after the Metro skin and sizes are
        /// set.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBox @__BuildControlPasswordColumnsListBox() {
            global::Telerik.Web.UI.RadListBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBox();
            this.@PasswordColumnsListBox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordColumnsListBox";
            // CheckBoxes true gives each item a tick box. Checking an item this way is separate
            // from selecting it, so code should read Checked and not the selected item.
            @__ctrl.CheckBoxes = true;
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(250, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new global::System.Web.UI.WebControls.Unit(260, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Skin = "Metro";
            @__ctrl.BorderStyle = global::System.Web.UI.WebControls.BorderStyle.None;
            @__ctrl.BorderWidth = new global::System.Web.UI.WebControls.Unit(0, global::System.Web.UI.WebControls.UnitType.Pixel);
            this.@__BuildControl__control12(@__ctrl.Items);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the second checkbox list, 500 pixels wide, twice the width of the column list. No
        /// items are declared here, so it is empty unless page code fills it at run time.
        /// __RenderRadCodeBlock1 writes its ClientID into head markup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadListBox @__BuildControlPasswordListsListBox() {
            global::Telerik.Web.UI.RadListBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadListBox();
            this.@PasswordListsListBox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordListsListBox";
            @__ctrl.CheckBoxes = true;
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(500, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new global::System.Web.UI.WebControls.Unit(260, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Skin = "Metro";
            @__ctrl.BorderStyle = global::System.Web.UI.WebControls.BorderStyle.None;
            @__ctrl.BorderWidth = new global::System.Web.UI.WebControls.Unit(0, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CausesValidation = false;
            // With AutoPostBack false, ticking an item causes no request. The ticks travel to the
            // server with the next postback, such as from ShowAllPLButton or SaveButton.
            @__ctrl.AutoPostBack = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first page view. Its inline style sets a white background and a z-index of
        /// 100. The content renders in this order: resource bytes from offset 5540 with length 509;
        /// the 'Show All' link; ') ('; the 'Select All' link; ')'; the loading image; and then a
        /// table row with the column list, a 20-pixel empty cell and the lists list box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView @__BuildControlPasswordsColumnPage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            this.@PasswordsColumnPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordsColumnPage";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "background-color: White; z-index: 100;");
            global::System.Web.UI.WebControls.LinkButton @__ctrl49;
            @__ctrl49 = this.@__BuildControlShowAllPLButton();
            global::System.Web.UI.WebControls.LinkButton @__ctrl50;
            @__ctrl50 = this.@__BuildControlLinkButton1();
            global::System.Web.UI.WebControls.Image @__ctrl51;
            @__ctrl51 = this.@__BuildControlLoadingAnimation2();
            global::Telerik.Web.UI.RadListBox @__ctrl52;
            @__ctrl52 = this.@__BuildControlPasswordColumnsListBox();
            global::Telerik.Web.UI.RadListBox @__ctrl53;
            @__ctrl53 = this.@__BuildControlPasswordListsListBox();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            // The resource range ends at 6049 (5540 + 509) and is the only content before the
            // closing tags in the literals below. The table and row that those literals close must
            // therefore be opened inside it. Editing one side without the other leaves the tags
            // unbalanced.
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(5540, 509, true));
            @__parser.AddParsedSubObject(@__ctrl49);
            // The ')' and '(' around the two links are plain text. The opening '(' before 'Show
            // All' has to come from the resource range above, since no other earlier content holds
            // one.
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl(") \r\n                                    ("));
            @__parser.AddParsedSubObject(@__ctrl50);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl(")\r\n                                    "));
            @__parser.AddParsedSubObject(@__ctrl51);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n             " +
                        "               <tr>\r\n                                <td valign=\"top\">\r\n              " +
                        "                      "));
            @__parser.AddParsedSubObject(@__ctrl52);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                                <td valign=\"" +
                        "top\" style=\"width: 20px;\"></td>\r\n                                <td valign=\"top\"" +
                        ">\r\n                                    "));
            @__parser.AddParsedSubObject(@__ctrl53);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n                  " +
                        "      </table>\r\n                    </div>\r\n                "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the filters checkbox on the passwords grid tab. It and CB1_Header are added with
        /// nothing between them, so they render side by side, followed by a non-breaking space and
        /// ShowPHeaderFiltersAlert.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlCB1_ShowFilters() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@CB1_ShowFilters = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CB1_ShowFilters";
            @__ctrl.Text = "Filters";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the header checkbox, labelled 'Header'. It shares the lock icon that follows with
        /// CB1_ShowFilters, so one icon covers both boxes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlCB1_Header() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@CB1_Header = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CB1_Header";
            @__ctrl.Text = "Header";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a lock icon for the two checkboxes before it. It starts hidden. When page code
        /// sets Visible to true, it shows a tooltip saying an administrator has set the option. The
        /// image, alignment and tooltip are the same as on the other alert icons on this page.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlShowPHeaderFiltersAlert() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@ShowPHeaderFiltersAlert = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ShowPHeaderFiltersAlert";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            @__ctrl.Visible = false;
            @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the records-per-page box. MaxLength 100 limits only how many characters the
        /// browser lets the user type. It puts no bound on the number itself, so any parsing of
        /// this text has to handle empty, non-numeric or very large input.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlPasswordsRecords() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@PasswordsRecords = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordsRecords";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(165, global::System.Web.UI.WebControls.UnitType.Pixel);
            // 100 here is a character count. A value of '100' uses 3 of those characters, so the
            // limit does not cap the page size at 100.
            @__ctrl.MaxLength = 100;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the second page view. The content renders as: resource bytes from offset 6049
        /// with length 314; the two checkboxes; a non-breaking space; the lock icon; the records
        /// label; the text box; and then bytes from offset 6363 with length 281, ending at 6644.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView @__BuildControlPasswordSettingsPage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            this.@PasswordSettingsPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordSettingsPage";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "background-color: White; z-index: 100;");
            global::System.Web.UI.WebControls.CheckBox @__ctrl54;
            @__ctrl54 = this.@__BuildControlCB1_ShowFilters();
            global::System.Web.UI.WebControls.CheckBox @__ctrl55;
            @__ctrl55 = this.@__BuildControlCB1_Header();
            global::System.Web.UI.WebControls.Image @__ctrl56;
            @__ctrl56 = this.@__BuildControlShowPHeaderFiltersAlert();
            global::System.Web.UI.WebControls.TextBox @__ctrl57;
            @__ctrl57 = this.@__BuildControlPasswordsRecords();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(6049, 314, true));
            @__parser.AddParsedSubObject(@__ctrl54);
            @__parser.AddParsedSubObject(@__ctrl55);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("&nbsp;"));
            @__parser.AddParsedSubObject(@__ctrl56);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("<br /><br />\r\n\t\t\t\t        Number of records per page:<br />\r\n\t\t\t\t        "));
            @__parser.AddParsedSubObject(@__ctrl57);
            // This range begins at 6363, exactly where the previous range ended (6049 + 314), so
            // the two together cover the bytes from 6049 to 6644 with no gap.
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(6363, 281, true));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the checkbox labelled 'Visible' on the recent activity tab. It holds the place on
        /// this tab that CB1_ShowFilters holds on the passwords grid tab.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlCB2_ShowGrid() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@CB2_ShowGrid = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CB2_ShowGrid";
            @__ctrl.Text = "Visible";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the header checkbox for the recent activity grid. Unlike the pair on the
        /// passwords grid tab, a single space literal is placed between it and CB2_ShowGrid.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlCB2_Header() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@CB2_Header = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CB2_Header";
            @__ctrl.Text = "Header";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a hidden lock icon for CB2_ShowGrid and CB2_Header. Like ShowPHeaderFiltersAlert,
        /// it renders nothing until page code sets Visible to true.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlShowRAVisibleHeaderAlert() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@ShowRAVisibleHeaderAlert = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ShowRAVisibleHeaderAlert";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            @__ctrl.Visible = false;
            @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the records-per-page box for the recent activity grid. MaxLength 100 again limits
        /// characters typed, not the size of the number.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlRecentActivityRecords() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@RecentActivityRecords = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RecentActivityRecords";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(165, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.MaxLength = 100;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the third page view, laid out like PasswordSettingsPage. The resource ranges are
        /// offset 6644 with length 306, ending at 6950, before the checkboxes, and offset 6950 with
        /// length 269, ending at 7219, after the text box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView @__BuildControlRecentActivityPage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            this.@RecentActivityPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RecentActivityPage";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "background-color: White; z-index: 100;");
            global::System.Web.UI.WebControls.CheckBox @__ctrl58;
            @__ctrl58 = this.@__BuildControlCB2_ShowGrid();
            global::System.Web.UI.WebControls.CheckBox @__ctrl59;
            @__ctrl59 = this.@__BuildControlCB2_Header();
            global::System.Web.UI.WebControls.Image @__ctrl60;
            @__ctrl60 = this.@__BuildControlShowRAVisibleHeaderAlert();
            global::System.Web.UI.WebControls.TextBox @__ctrl61;
            @__ctrl61 = this.@__BuildControlRecentActivityRecords();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(6644, 306, true));
            @__parser.AddParsedSubObject(@__ctrl58);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl(" "));
            @__parser.AddParsedSubObject(@__ctrl59);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("&nbsp;"));
            @__parser.AddParsedSubObject(@__ctrl60);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("<br /><br />\r\n\t\t\t\t        Number of records per page:<br />\r\n\t\t\t\t        "));
            @__parser.AddParsedSubObject(@__ctrl61);
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(6950, 269, true));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first paging style option. Value 'NextPrev' is what SelectedValue returns
        /// when this option is picked. Code that compares the selection must use these exact value
        /// strings, including the space in 'Numeric Pages'.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control32() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "NextPrev";
            @__ctrl.Text = "Next Previous Buttons";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the 'Slider' option. Value and Text are the same string, so renaming the label
        /// also changes the value that is posted back.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control33() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "Slider";
            @__ctrl.Text = "Slider";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the 'Numeric Pages' option. Text is assigned twice, and the second assignment,
        /// 'Numeric Pages', is the one kept. Its value contains a space, unlike 'NextPrev' and
        /// 'Slider'.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control34() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "Numeric Pages";
            @__ctrl.Text = "";
            @__ctrl.Text = "Numeric Pages";
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the three options in order, giving index 0 to NextPrev, index 1 to Slider and index
        /// 2 to Numeric Pages. The preview images in PagerStylePage follow the same left-to-right
        /// order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control31(global::System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            global::System.Web.UI.WebControls.ListItem @__ctrl62;
            @__ctrl62 = this.@__BuildControl__control32();
            global::System.Web.UI.WebControls.ListItem @__ctrl63;
            @__ctrl63 = this.@__BuildControl__control33();
            global::System.Web.UI.WebControls.ListItem @__ctrl64;
            @__ctrl64 = this.@__BuildControl__control34();
            @__ctrl.Add(@__ctrl62);
            @__ctrl.Add(@__ctrl63);
            @__ctrl.Add(@__ctrl64);
        }
        
        /// <summary>
        /// Builds the radio list. It lays out its items horizontally and floats left, so the lock
        /// icon after it sits on the same line. No item is selected here, so SelectedValue is an
        /// empty string until page code or the user picks one.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlPagerStyleRadioButton() {
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            this.@PagerStyleRadioButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PagerStyleRadioButton";
            @__ctrl.RepeatDirection = global::System.Web.UI.WebControls.RepeatDirection.Horizontal;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left;");
            this.@__BuildControl__control31(@__ctrl.Items);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the lock icon for the paging style. It differs from the other icons by floating
        /// left with 5-pixel top and left margins, to line up with the floated radio list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlPagerStyleAlert() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@PagerStyleAlert = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PagerStyleAlert";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            @__ctrl.Visible = false;
            @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left; margin-top: 5px; margin-left: 5px;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a spacer image of 20 by 1 pixels. Image4 and Image5 sit in the first table row,
        /// between the three style headings. Image6 and Image7 fill the same columns in the second
        /// row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage4() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image4 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image4";
            @__ctrl.ImageUrl = "~/images/spacer.gif";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(20, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new global::System.Web.UI.WebControls.Unit(1, global::System.Web.UI.WebControls.UnitType.Pixel);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds Image5, the second heading-row spacer, placed between the 'Slider' and 'Numeric'
        /// heading cells.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage5() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image5 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image5";
            @__ctrl.ImageUrl = "~/images/spacer.gif";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(20, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new global::System.Web.UI.WebControls.Unit(1, global::System.Web.UI.WebControls.UnitType.Pixel);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the next/previous preview. It sits in column 1 of the second row, under the first
        /// heading, which comes from the resource range ending at 7888.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage1() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image1";
            @__ctrl.ImageUrl = "~/images/nav_nextprev.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.Middle;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds Image6, a spacer in column 2 of the second row. It keeps the previews aligned
        /// under the spaced headings above.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage6() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image6 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image6";
            @__ctrl.ImageUrl = "~/images/spacer.gif";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(20, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new global::System.Web.UI.WebControls.Unit(1, global::System.Web.UI.WebControls.UnitType.Pixel);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the slider preview for column 3. Bottom alignment plus 3 pixels of top padding
        /// move it down to match the next/previous image, which uses Middle alignment.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage3() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image3 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image3";
            @__ctrl.ImageUrl = "~/images/nav_slider.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.Bottom;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "padding-top: 3px;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds Image7, a spacer in column 4 of the second row, between the slider and numeric
        /// previews.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage7() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image7 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image7";
            @__ctrl.ImageUrl = "~/images/spacer.gif";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(20, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new global::System.Web.UI.WebControls.Unit(1, global::System.Web.UI.WebControls.UnitType.Pixel);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the numeric preview for column 5, the last cell. It uses the same alignment and
        /// padding as the slider image.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage8() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@Image8 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image8";
            @__ctrl.ImageUrl = "~/images/nav_numeric.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.Bottom;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "padding-top: 3px;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the fourth page view, a two-row, five-column table. Row one holds the three style
        /// headings, with Image4 and Image5 between them. Row two holds the three previews, with
        /// Image6 and Image7 between them, so each preview sits under its heading in columns 1, 3
        /// and 5. The resource ranges are offset 7219 with length 328, ending at 7547, and offset
        /// 7547 with length 341, ending at 7888.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView @__BuildControlPagerStylePage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            this.@PagerStylePage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PagerStylePage";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "background-color: White; z-index: 100;");
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl65;
            @__ctrl65 = this.@__BuildControlPagerStyleRadioButton();
            global::System.Web.UI.WebControls.Image @__ctrl66;
            @__ctrl66 = this.@__BuildControlPagerStyleAlert();
            global::System.Web.UI.WebControls.Image @__ctrl67;
            @__ctrl67 = this.@__BuildControlImage4();
            global::System.Web.UI.WebControls.Image @__ctrl68;
            @__ctrl68 = this.@__BuildControlImage5();
            global::System.Web.UI.WebControls.Image @__ctrl69;
            @__ctrl69 = this.@__BuildControlImage1();
            global::System.Web.UI.WebControls.Image @__ctrl70;
            @__ctrl70 = this.@__BuildControlImage6();
            global::System.Web.UI.WebControls.Image @__ctrl71;
            @__ctrl71 = this.@__BuildControlImage3();
            global::System.Web.UI.WebControls.Image @__ctrl72;
            @__ctrl72 = this.@__BuildControlImage7();
            global::System.Web.UI.WebControls.Image @__ctrl73;
            @__ctrl73 = this.@__BuildControlImage8();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(7219, 328, true));
            @__parser.AddParsedSubObject(@__ctrl65);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                        &nbsp;"));
            @__parser.AddParsedSubObject(@__ctrl66);
            // This range ends at 7888 (7547 + 341), the end of the last resource range this page
            // reads.
            @__parser.AddParsedSubObject(this.@CreateResourceBasedLiteralControl(7547, 341, true));
            @__parser.AddParsedSubObject(@__ctrl67);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</td>\r\n                                <td style=\"vertical-align: top;\"><strong>Sli" +
                        "der</strong></td>\r\n                                <td style=\"vertical-align: to" +
                        "p;\">"));
            @__parser.AddParsedSubObject(@__ctrl68);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</td>\r\n                                <td style=\"vertical-align: top;\"><strong>" +
                        "Numeric</strong></td>\r\n                            </tr>\r\n                      " +
                        "      <tr>\r\n                                <td style=\"vertical-align: top;\">"));
            @__parser.AddParsedSubObject(@__ctrl69);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</td>\r\n                                <td style=\"vertical-align: top;\">"));
            @__parser.AddParsedSubObject(@__ctrl70);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</td>\r\n                                <td style=\"vertical-align: top;\">"));
            @__parser.AddParsedSubObject(@__ctrl71);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</td>\r\n                                <td style=\"vertical-align: top;\">"));
            @__parser.AddParsedSubObject(@__ctrl72);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</td>\r\n                                <td style=\"vertical-align: top;\">"));
            @__parser.AddParsedSubObject(@__ctrl73);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</td>\r\n                            </tr>\r\n                        </table>\r\n              " +
                        "      </div>\r\n                </div>\r\n            "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the checkbox that shows or hides the charts on the chart settings tab. It is
        /// followed by a non-breaking space and ChartsVisibleAlert.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlCB3_ShowCharts() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@CB3_ShowCharts = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CB3_ShowCharts";
            @__ctrl.Text = "Visible";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a hidden lock icon for CB3_ShowCharts. It uses the same image, alignment and
        /// tooltip as the other alert icons and shows only after page code sets Visible to true.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlChartsVisibleAlert() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@ChartsVisibleAlert = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ChartsVisibleAlert";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            @__ctrl.Visible = false;
            @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the server label for the theme prompt. The literals around it wrap it in strong
        /// tags, and its inline style floats it left with a 3-pixel top margin to line up with the
        /// combo box after it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label @__BuildControlLabel3() {
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            this.@Label3 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label3";
            @__ctrl.Text = "Choose Color Theme :";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left; margin-top: 3px;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first of 11 colour themes. The values are lower-case keys without spaces,
        /// such as 'blueopal' for 'Blue Opal', and they are what SelectedValue returns. Code that
        /// stores or compares the theme must use these keys and not the display text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control36() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Default";
            @__ctrl.Value = "default";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control37() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Blue Opal";
            @__ctrl.Value = "blueopal";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control38() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Bootstrap";
            @__ctrl.Value = "bootstrap";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control39() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Silver";
            @__ctrl.Value = "silver";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control40() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Uniform";
            @__ctrl.Value = "uniform";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control41() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Metro";
            @__ctrl.Value = "metro";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the 'Black' theme. It is kept apart from 'metroblack'. A Contains filter on
        /// 'black' matches both, so typing that text leaves two choices.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control42() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Black";
            @__ctrl.Value = "black";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control43() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Metro Black";
            @__ctrl.Value = "metroblack";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control44() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "High Contrast";
            @__ctrl.Value = "highcontrast";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control45() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Moonlight";
            @__ctrl.Value = "moonlight";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control46() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Flat";
            @__ctrl.Value = "flat";
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the 11 themes in display order, with Default at index 0. All items are built before
        /// any is added, so the Add order alone sets the indexes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control35(global::Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl74;
            @__ctrl74 = this.@__BuildControl__control36();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl75;
            @__ctrl75 = this.@__BuildControl__control37();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl76;
            @__ctrl76 = this.@__BuildControl__control38();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl77;
            @__ctrl77 = this.@__BuildControl__control39();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl78;
            @__ctrl78 = this.@__BuildControl__control40();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl79;
            @__ctrl79 = this.@__BuildControl__control41();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl80;
            @__ctrl80 = this.@__BuildControl__control42();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl81;
            @__ctrl81 = this.@__BuildControl__control43();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl82;
            @__ctrl82 = this.@__BuildControl__control44();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl83;
            @__ctrl83 = this.@__BuildControl__control45();
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl84;
            @__ctrl84 = this.@__BuildControl__control46();
            @__ctrl.Add(@__ctrl74);
            @__ctrl.Add(@__ctrl75);
            @__ctrl.Add(@__ctrl76);
            @__ctrl.Add(@__ctrl77);
            @__ctrl.Add(@__ctrl78);
            @__ctrl.Add(@__ctrl79);
            @__ctrl.Add(@__ctrl80);
            @__ctrl.Add(@__ctrl81);
            @__ctrl.Add(@__ctrl82);
            @__ctrl.Add(@__ctrl83);
            @__ctrl.Add(@__ctrl84);
        }
        
        /// <summary>
        /// Builds the theme combo box. AllowCustomText false limits it to the listed themes, so the
        /// user cannot type a value outside them. Filter Contains narrows the list to items
        /// containing any typed substring, and with MarkFirstMatch off, typing does not jump to a
        /// prefix match. AutoPostBack false keeps a change in the browser until the form is next
        /// posted.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox @__BuildControlPieChartTheme() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            this.@PieChartTheme = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PieChartTheme";
            @__ctrl.Skin = "Metro";
            @__ctrl.AutoPostBack = false;
            @__ctrl.CausesValidation = false;
            @__ctrl.Filter = global::Telerik.Web.UI.RadComboBoxFilter.Contains;
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(150, global::System.Web.UI.WebControls.UnitType.Pixel);
            // Together with the fixed list, this keeps the posted text one of the 11 item texts
            // when the user selects through the control.
            @__ctrl.AllowCustomText = false;
            @__ctrl.MarkFirstMatch = false;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left; margin-left: 5px;");
            this.@__BuildControl__control35(@__ctrl.Items);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the lock icon for the theme combo. It floats left with 5-pixel margins, as
        /// PagerStyleAlert does, so it sits beside the floated combo box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlPieChartAlert() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.@PieChartAlert = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PieChartAlert";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            @__ctrl.Visible = false;
            @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left; margin-top: 5px; margin-left: 5px;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the fifth page view, whose text comes from literals only. It reads no resource
        /// range. The order is: the intro text, the visibility checkbox, its lock icon, the
        /// strong-wrapped label, the combo box and its lock icon, all inside one left-floated div.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView @__BuildControlChartSettingsPage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            this.@ChartSettingsPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ChartSettingsPage";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "background-color: White; z-index: 100;");
            global::System.Web.UI.WebControls.CheckBox @__ctrl85;
            @__ctrl85 = this.@__BuildControlCB3_ShowCharts();
            global::System.Web.UI.WebControls.Image @__ctrl86;
            @__ctrl86 = this.@__BuildControlChartsVisibleAlert();
            global::System.Web.UI.WebControls.Label @__ctrl87;
            @__ctrl87 = this.@__BuildControlLabel3();
            global::Telerik.Web.UI.RadComboBox @__ctrl88;
            @__ctrl88 = this.@__BuildControlPieChartTheme();
            global::System.Web.UI.WebControls.Image @__ctrl89;
            @__ctrl89 = this.@__BuildControlPieChartAlert();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                    <div style=\"padding: 10px; float: left;\"\">\r\n                        You c" +
                        "an choose to show or hide the Pie Charts, as well as select a color theme for t" +
                        "hem.\r\n                        <br /><br /><br />\r\n                        "));
            @__parser.AddParsedSubObject(@__ctrl85);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("&nbsp;"));
            @__parser.AddParsedSubObject(@__ctrl86);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("<br /><br />\r\n                        <br />\r\n                        <strong>"));
            @__parser.AddParsedSubObject(@__ctrl87);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("</strong>  \r\n                        "));
            @__parser.AddParsedSubObject(@__ctrl88);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                        &nbsp;"));
            @__parser.AddParsedSubObject(@__ctrl89);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n                    </div>\r\n                "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the multipage. It holds the five page views in tab order: index 0
        /// PasswordsColumnPage, 1 PasswordSettingsPage, 2 RecentActivityPage, 3 PagerStylePage and
        /// 4 ChartSettingsPage. Its size is fixed at 806 by 300 pixels, 2 pixels narrower than the
        /// 808-pixel tab strip above it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadMultiPage @__BuildControlRadMultiPage1() {
            global::Telerik.Web.UI.RadMultiPage @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadMultiPage();
            this.@RadMultiPage1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadMultiPage1";
            // Index 0 matches the tab strip's SelectedIndex, so the first tab and the first page
            // view are active together on first load.
            @__ctrl.SelectedIndex = 0;
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(806, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = new global::System.Web.UI.WebControls.Unit(300, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CssClass = "multiPage";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left;");
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            global::Telerik.Web.UI.RadPageView @__ctrl90;
            @__ctrl90 = this.@__BuildControlPasswordsColumnPage();
            global::Telerik.Web.UI.RadPageView @__ctrl91;
            @__ctrl91 = this.@__BuildControlPasswordSettingsPage();
            global::Telerik.Web.UI.RadPageView @__ctrl92;
            @__ctrl92 = this.@__BuildControlRecentActivityPage();
            global::Telerik.Web.UI.RadPageView @__ctrl93;
            @__ctrl93 = this.@__BuildControlPagerStylePage();
            global::Telerik.Web.UI.RadPageView @__ctrl94;
            @__ctrl94 = this.@__BuildControlChartSettingsPage();
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl(" <!--Float left is required here so the Multipage is of correct height -->\r\n\r\n    " +
                        "           <!-- Beginning of Password Columns Tab -->\r\n\r\n                "));
            // The page views are added in the order of the tabs in __BuildControl__control6.
            // Swapping two Add calls here swaps which tab shows which settings.
            @__parser.AddParsedSubObject(@__ctrl90);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n\r\n            <!-- End of Password Columns Tab -->\r\n                        \r\n  " +
                        "          <!-- Beginning of Passwords Grid Tab -->\r\n                "));
            @__parser.AddParsedSubObject(@__ctrl91);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n\r\n            <!-- End of Passwords GridTab -->\r\n                        \r\n         " +
                        "   <!-- Beginning of Recent Activity Grid Tab -->\r\n                "));
            @__parser.AddParsedSubObject(@__ctrl92);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n\r\n            <!-- End of Recent Activity Grid Tab -->\r\n                        \r\n    " +
                        "        <!-- Beginning of Grid Paging Style Tab -->\r\n            "));
            @__parser.AddParsedSubObject(@__ctrl93);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n\r\n        <!-- End of Grid Paging Style Tab -->\r\n\r\n            <!-- Beginnin" +
                        "g of Chart Settings Tab -->\r\n                "));
            @__parser.AddParsedSubObject(@__ctrl94);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n\r\n            <!-- End of Chart Settings Tab -->\r\n                        \r\n  " +
                        "      "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the AJAX panel that wraps the heading, the policy note, the tab strip and the
        /// multipage. Postbacks from controls inside it, such as ShowAllPLButton, are sent as AJAX
        /// requests and refresh only this panel. The hidden fields and the Save and Cancel links
        /// are added to the form outside it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadAjaxPanel @__BuildControlMainPanel() {
            global::Telerik.Web.UI.RadAjaxPanel @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadAjaxPanel();
            this.@MainPanel = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "MainPanel";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(100, global::System.Web.UI.WebControls.UnitType.Percentage);
            @__ctrl.CssClass = "mainPanel";
            global::System.Web.UI.WebControls.Image @__ctrl95;
            @__ctrl95 = this.@__BuildControlImage2();
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl96;
            @__ctrl96 = this.@__BuildControlUserAccountPolicyLabel();
            global::Telerik.Web.UI.RadTabStrip @__ctrl97;
            @__ctrl97 = this.@__BuildControlRadTabStrip1();
            global::Telerik.Web.UI.RadMultiPage @__ctrl98;
            @__ctrl98 = this.@__BuildControlRadMultiPage1();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            // This literal opens the innerPageContainer and paddingContainer divs. The final
            // literal of this method closes them, so markup added to the panel must stay between
            // the two.
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        <div id=\"innerPageContainer\" class=\"innerPageContainer\">\r\n            <d" +
                        "iv id=\"paddingContainer\" class=\"paddingContainer\">\r\n\r\n     <div class=\"title" +
                        "\">"));
            @__parser.AddParsedSubObject(@__ctrl95);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("&nbsp;Screen Options</div> \r\n    <div class=\"line\" style=\"width: 180px;\"></div>" +
                        " \r\n\r\n        <div style=\"padding-bottom: 10px;\">\r\n            Please review " +
                        "each of the tabs below, and customize the page as required.\r\n\r\n            "));
            @__parser.AddParsedSubObject(@__ctrl96);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        </div>\r\n\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl97);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        <!-- no spaces between the tabstrip and multipage, in order to remove " +
                        "unnecessary whitespace -->                        \r\n         "));
            @__parser.AddParsedSubObject(@__ctrl98);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("                                        \r\n\r\n    </div>\r\n    </div>\r\n    "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Starts the hidden field block. These checkboxes have Visible false, so no markup reaches
        /// the browser; their Checked state exists only on the server and is carried between
        /// postbacks in view state. There is one for every column key except Title, plus
        /// Notes_Visible, which has no item in PasswordColumnsListBox.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlUserName_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@UserName_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "UserName_Visible";
            // The box is never rendered, so the user cannot tick it and no posted form value can
            // change it. Only page code sets its Checked state.
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlDescription_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@Description_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Description_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// The generic field flags run from 1 to 10 in number order. The form adds them right after
        /// Description_Visible and before AccountType_Visible.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField1_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField1_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField1_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField2_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField2_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField2_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField3_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField3_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField3_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField4_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField4_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField4_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField5_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField5_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField5_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField6_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField6_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField6_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField7_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField7_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField7_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField8_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField8_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField8_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField9_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField9_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField9_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlGenericField10_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@GenericField10_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField10_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// AccountType_Visible starts the last group of flags: AccountType, URL, Password,
        /// PasswordStrength, ExpiryDate and Notes. These follow the generic fields in the form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlAccountType_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@AccountType_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AccountType_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlURL_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@URL_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "URL_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlPassword_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@Password_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Password_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlPasswordStrength_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@PasswordStrength_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordStrength_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlExpiryDate_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@ExpiryDate_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ExpiryDate_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Notes_Visible is the only flag without an item in the column list. It is the last of the
        /// 18 hidden flags: 2 before the generic ones, 10 generic, 5 after them, and this one.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlNotes_Visible() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.@Notes_Visible = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Notes_Visible";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a hidden text box whose default text is its field key, 'GenericField1'. It is not
        /// rendered, so its text changes only through page code, and a reader gets that key back
        /// until something overwrites it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField1_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField1_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField1_Label";
            // Visible false here means the text box sits outside the form post. A value set by
            // script in the browser cannot reach it, unlike the display-none boxes further down.
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField1";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField2_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField2_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField2_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField2";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField3_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField3_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField3_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField3";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField4_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField4_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField4_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField4";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField5_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField5_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField5_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField5";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField6_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField6_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField6_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField6";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField7_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField7_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField7_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField7";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField8_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField8_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField8_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField8";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField9_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField9_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField9_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField9";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField10_Label() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField10_Label = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField10_Label";
            @__ctrl.Visible = false;
            @__ctrl.Text = "GenericField10";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a field-type holder that starts with an empty string. Code that reads any of the
        /// ten type boxes must handle the empty value, since that is what they hold until page code
        /// sets one.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField1FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField1FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField1FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField2FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField2FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField2FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField3FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField3FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField3FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField4FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField4FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField4FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField5FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField5FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField5FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField6FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField6FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField6FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField7FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField7FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField7FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField8FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField8FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField8FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField9FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField9FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField9FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlGenericField10FieldType() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@GenericField10FieldType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenericField10FieldType";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the last server-only text box, which starts empty. Like the boxes before it, it
        /// is kept by the page between postbacks but never sent to the browser.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlPasswordAuditingFilter() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@PasswordAuditingFilter = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordAuditingFilter";
            @__ctrl.Visible = false;
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        /// <summary>
        /// From here on, the text boxes are hidden with an inline display: none and not with
        /// Visible false. Their input elements reach the browser, client script can read and set
        /// them, and their values come back with each postback. TheValue, ObjectID, ObjectValue,
        /// PasswordID and graphStyle all work this way.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlTheValue() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@TheValue = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "TheValue";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: none;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds ObjectID, a display-none box like TheValue. It is paired by name with
        /// ObjectValue, which follows it in the form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlObjectID() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@ObjectID = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ObjectID";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: none;");
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlObjectValue() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@ObjectValue = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ObjectValue";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: none;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds PasswordID. It is posted back like the other display-none boxes, so whatever
        /// client script puts into it arrives as text. Any use of it as a number needs parsing and
        /// checking.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlPasswordID() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@PasswordID = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordID";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: none;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds graphStyle, the last hidden box. It is added just before the footer that holds
        /// SaveButton.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlgraphStyle() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.@graphStyle = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "graphStyle";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: none;");
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Save link. It leaves CausesValidation at its default of true, so validators
        /// run before it posts, and no client script is attached. No click handler is set here and
        /// automatic wiring is off, so any server handler for it is attached elsewhere by explicit
        /// wiring.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton @__BuildControlSaveButton() {
            global::System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
            this.@SaveButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SaveButton";
            @__ctrl.CssClass = "stLink2";
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("Save"));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Cancel link. CausesValidation false lets it post even when the form is
        /// invalid. Its client script, CloseWindow();, does not return false, so the string itself
        /// does not cancel the postback that follows it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton @__BuildControlCancelButton() {
            global::System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
            this.@CancelButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CancelButton";
            @__ctrl.CssClass = "stLink2";
            @__ctrl.CausesValidation = false;
            @__ctrl.OnClientClick = "CloseWindow();";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-right: 31px;");
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("Cancel"));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the page's server form. Every child is built first, which sets all the page
        /// fields, and then the children are added in render order, which is not the build order.
        /// MainPanel is built last but rendered third, after the script manager and AJAX manager
        /// and before the hidden fields and the footer.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1() {
            global::System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlForm();
            this.@form1 = @__ctrl;
            @__ctrl.ID = "form1";
            global::Telerik.Web.UI.RadScriptManager @__ctrl99;
            @__ctrl99 = this.@__BuildControlRadScriptManager1();
            global::Telerik.Web.UI.RadAjaxManager @__ctrl100;
            @__ctrl100 = this.@__BuildControlRadAjaxManager1();
            global::System.Web.UI.WebControls.CheckBox @__ctrl101;
            @__ctrl101 = this.@__BuildControlUserName_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl102;
            @__ctrl102 = this.@__BuildControlDescription_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl103;
            @__ctrl103 = this.@__BuildControlGenericField1_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl104;
            @__ctrl104 = this.@__BuildControlGenericField2_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl105;
            @__ctrl105 = this.@__BuildControlGenericField3_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl106;
            @__ctrl106 = this.@__BuildControlGenericField4_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl107;
            @__ctrl107 = this.@__BuildControlGenericField5_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl108;
            @__ctrl108 = this.@__BuildControlGenericField6_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl109;
            @__ctrl109 = this.@__BuildControlGenericField7_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl110;
            @__ctrl110 = this.@__BuildControlGenericField8_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl111;
            @__ctrl111 = this.@__BuildControlGenericField9_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl112;
            @__ctrl112 = this.@__BuildControlGenericField10_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl113;
            @__ctrl113 = this.@__BuildControlAccountType_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl114;
            @__ctrl114 = this.@__BuildControlURL_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl115;
            @__ctrl115 = this.@__BuildControlPassword_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl116;
            @__ctrl116 = this.@__BuildControlPasswordStrength_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl117;
            @__ctrl117 = this.@__BuildControlExpiryDate_Visible();
            global::System.Web.UI.WebControls.CheckBox @__ctrl118;
            @__ctrl118 = this.@__BuildControlNotes_Visible();
            global::System.Web.UI.WebControls.TextBox @__ctrl119;
            @__ctrl119 = this.@__BuildControlGenericField1_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl120;
            @__ctrl120 = this.@__BuildControlGenericField2_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl121;
            @__ctrl121 = this.@__BuildControlGenericField3_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl122;
            @__ctrl122 = this.@__BuildControlGenericField4_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl123;
            @__ctrl123 = this.@__BuildControlGenericField5_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl124;
            @__ctrl124 = this.@__BuildControlGenericField6_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl125;
            @__ctrl125 = this.@__BuildControlGenericField7_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl126;
            @__ctrl126 = this.@__BuildControlGenericField8_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl127;
            @__ctrl127 = this.@__BuildControlGenericField9_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl128;
            @__ctrl128 = this.@__BuildControlGenericField10_Label();
            global::System.Web.UI.WebControls.TextBox @__ctrl129;
            @__ctrl129 = this.@__BuildControlGenericField1FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl130;
            @__ctrl130 = this.@__BuildControlGenericField2FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl131;
            @__ctrl131 = this.@__BuildControlGenericField3FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl132;
            @__ctrl132 = this.@__BuildControlGenericField4FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl133;
            @__ctrl133 = this.@__BuildControlGenericField5FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl134;
            @__ctrl134 = this.@__BuildControlGenericField6FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl135;
            @__ctrl135 = this.@__BuildControlGenericField7FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl136;
            @__ctrl136 = this.@__BuildControlGenericField8FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl137;
            @__ctrl137 = this.@__BuildControlGenericField9FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl138;
            @__ctrl138 = this.@__BuildControlGenericField10FieldType();
            global::System.Web.UI.WebControls.TextBox @__ctrl139;
            @__ctrl139 = this.@__BuildControlPasswordAuditingFilter();
            global::System.Web.UI.WebControls.TextBox @__ctrl140;
            @__ctrl140 = this.@__BuildControlTheValue();
            global::System.Web.UI.WebControls.TextBox @__ctrl141;
            @__ctrl141 = this.@__BuildControlObjectID();
            global::System.Web.UI.WebControls.TextBox @__ctrl142;
            @__ctrl142 = this.@__BuildControlObjectValue();
            global::System.Web.UI.WebControls.TextBox @__ctrl143;
            @__ctrl143 = this.@__BuildControlPasswordID();
            global::System.Web.UI.WebControls.TextBox @__ctrl144;
            @__ctrl144 = this.@__BuildControlgraphStyle();
            global::System.Web.UI.WebControls.LinkButton @__ctrl145;
            @__ctrl145 = this.@__BuildControlSaveButton();
            global::System.Web.UI.WebControls.LinkButton @__ctrl146;
            @__ctrl146 = this.@__BuildControlCancelButton();
            global::Telerik.Web.UI.RadAjaxPanel @__ctrl147;
            @__ctrl147 = this.@__BuildControlMainPanel();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            // The script manager goes in as the first child of the form, so it comes before the
            // AJAX manager and MainPanel, which depend on it.
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n     "));
            @__parser.AddParsedSubObject(@__ctrl99);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n    "));
            @__parser.AddParsedSubObject(@__ctrl100);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n    <div id=\"outerPageContainer\" class=\"outerPageContainer\" style=\"overfl" +
                        "ow: auto !important;\">\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl147);
            // The hidden fields follow MainPanel and sit outside it in the form. An AJAX refresh
            // of MainPanel therefore leaves their markup alone.
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n    </div>\r\n         <!-- Beginning Hidden Fields -->\r\n\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl101);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl102);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl103);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl104);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl105);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl106);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl107);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl108);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl109);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl110);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl111);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl112);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl113);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl114);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl115);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl116);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl117);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl118);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl119);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl120);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl121);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl122);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl123);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl124);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl125);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl126);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl127);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl128);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl129);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl130);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl131);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl132);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl133);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl134);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl135);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl136);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl137);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl138);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl139);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl140);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl141);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl142);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl143);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl144);
            // The footer div holds Save and then Cancel, and this literal opens it. The final
            // literal closes it before the form ends.
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n\r\n        <!-- End Hidden Fields -->\r\n\r\n     <div id=\"popupFooter\" class=" +
                        "\"popupFooter\">\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl145);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n        "));
            @__parser.AddParsedSubObject(@__ctrl146);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n    </div>\r\n\r\n    "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the whole page. ViewStateEncryptionMode.Always encrypts the view state on every
        /// response, which covers the server-only state of the hidden flag and label controls.
        /// InitializeCulture runs before any control is built, so culture settings are in place
        /// first. Then the head and the form are built and wrapped in the doctype, html and body
        /// literals.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(global::ASP.preferences_screenoptionspasswords_aspx @__ctrl) {
            @__ctrl.ViewStateEncryptionMode = global::System.Web.UI.ViewStateEncryptionMode.Always;
            // The head and the form are built after this call, so anything InitializeCulture sets
            // on the current thread is already in effect while they are built.
            this.InitializeCulture();
            global::System.Web.UI.HtmlControls.HtmlHead @__ctrl148;
            @__ctrl148 = this.@__BuildControlHead1();
            global::System.Web.UI.HtmlControls.HtmlForm @__ctrl149;
            @__ctrl149 = this.@__BuildControlform1();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            // This literal holds the doctype and the opening html tag. The head and body follow as
            // separate children, and the final literal closes body and html.
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            @__parser.AddParsedSubObject(@__ctrl148);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n<body>\r\n    "));
            @__parser.AddParsedSubObject(@__ctrl149);
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n</body>\r\n</html>"));
        }
        
        /// <summary>
        /// Runs the page setup in a fixed order. The base call comes first.
        /// SetStringResourcePointer must come before __BuildControlTree, because the resource-based
        /// literals created during the build read their offsets from it. After the build, the
        /// wrapped file dependencies are attached to the response.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void @FrameworkInitialize() {
            base.FrameworkInitialize();
            // The 0 passed here is a position inside the string resource, and the offsets used by
            // the builders, such as 5264 and 7219, are counted from it.
            this.@SetStringResourcePointer(global::ASP.preferences_screenoptionspasswords_aspx.@__stringResource, 0);
            this.@__BuildControlTree(this);
            this.@AddWrappedFileDependencies(global::ASP.preferences_screenoptionspasswords_aspx.@__fileDependencies);
            // ValidateInput is called last. It switches on validation of the form, query string
            // and cookies, which takes effect when those collections are next read, later in the
            // lifecycle.
            this.@Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a fixed number for this page type instead of one worked out per instance. Every
        /// instance therefore reports the same value to framework code that keys state by page
        /// type.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int @GetTypeHashCode() {
            return 910095965;
        }
        
        /// <summary>
        /// Passes the request straight to the base page. The base runs the full page lifecycle,
        /// including FrameworkInitialize above, the events, and rendering.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void @ProcessRequest(global::System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
    }
}
