/*
 * Builds the control tree of the hosts import page. The head holds a stylesheet link, a title, a
 * literal and a script that sends the browser to a CSV template. The form holds a script manager,
 * a status image and label, two filtering combo boxes, a template link, a CSV-only upload control,
 * submit and cancel links, and three result elements that start hidden. The constructor loads the
 * page's shared string resource and file dependencies once into static fields. FrameworkInitialize
 * then points each instance at that resource before __BuildControlTree runs, because the form's
 * static markup is cut from it by offset. Each __BuildControl method creates one control, stores
 * it in the inherited field when there is one, and returns it so its parent can append it in
 * render order.
 */
namespace ASP {
    
    
    /// <summary>
    /// Subclasses the page's base class, so the fields assigned here (litHead, HostTypes,
    /// RadUpload1 and the rest) are declared there and can be reached by that code once the tree is
    /// built.
    /// </summary>
    public class passwords_hosts_import_aspx : global::passwords_hosts_import {
        
        /// <summary>
        /// Set by the first constructor call; while it is false, the next constructor loads the
        /// string resource and dependencies again.
        /// </summary>
        private static bool __initialized;
        
        /// <summary>
        /// Holds the page's string resource, shared by all instances; FrameworkInitialize hands it
        /// to each instance so CreateResourceBasedLiteralControl can read slices of it.
        /// </summary>
        private static object __stringResource;
        
        /// <summary>
        /// Wrapped list of the two files this page depends on, built once and attached to each
        /// instance in FrameworkInitialize.
        /// </summary>
        private static object __fileDependencies;
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public passwords_hosts_import_aspx() {
            // Set on every instance before the static check, so each page gets its path even when
            // the shared data is already loaded.
            this.AppRelativeVirtualPath = "~/passwords/hosts/import.aspx";
            // Only the first instance does this work and later ones reuse the static fields, so a
            // change to the list below takes effect only when the statics are first filled.
            if ((global::ASP.passwords_hosts_import_aspx.__initialized == false)) {
                global::ASP.passwords_hosts_import_aspx.__stringResource = this.ReadStringResource();
                string[] dependencies;
                // Fixed size of two, holding the markup file and its code file; a third path would
                // need a longer array.
                dependencies = new string[2];
                dependencies[0] = "~/passwords/hosts/import.aspx";
                dependencies[1] = "~/passwords/hosts/import.aspx.vb";
                global::ASP.passwords_hosts_import_aspx.__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                // Set last, so the flag is true only after both static fields have been filled.
                global::ASP.passwords_hosts_import_aspx.__initialized = true;
            }
        }
        
        /// <summary>
        /// Returning false turns off automatic wiring of Page_Load-style methods by name, so page
        /// events reach only handlers that are wired explicitly.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlLink __BuildControl__control2() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            // The ~ prefix is resolved against the application root when the link renders, so the
            // stylesheet path does not depend on this page's folder.
            @__ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            @__ctrl.Attributes.Add("rel", "stylesheet");
            @__ctrl.Attributes.Add("type", "text/css");
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            // No text is set, so the title stays empty unless code assigns it later in the
            // request.
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Literal __BuildControllitHead() {
            System.Web.UI.WebControls.Literal @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Literal();
            // Kept in the inherited field so page code can write into it; in the head it comes
            // after the stylesheet link and the title.
            this.litHead = @__ctrl;
            @__ctrl.ID = "litHead";
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlHead __BuildControlHead1() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            // The tag name "head" makes it render as a head element; its children are added below
            // in the order link, title, literal, script.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            this.Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink __ctrl1;
            __ctrl1 = this.__BuildControl__control2();
            System.Web.UI.IParserAccessor __parser;
            __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            System.Web.UI.HtmlControls.HtmlTitle __ctrl2;
            __ctrl2 = this.__BuildControl__control3();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.WebControls.Literal __ctrl3;
            __ctrl3 = this.__BuildControllitHead();
            __parser.AddParsedSubObject(__ctrl3);
            // openTemplate moves the browser to hosts_template.csv relative to the page URL and
            // returns false; GenerateButton uses that return value to cancel its own postback.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\">\r\n    function openTemplate() {\r\n        " +
                        "document.location.href = \'hosts_template.csv\';\r\n        return false;\r\n    }\r\n</scr" +
                        "ipt>\r\n"));
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadScriptManager __BuildControlRadScriptManager1() {
            Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadScriptManager();
            this.RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            // The timeout is in seconds: 3600 gives partial-page requests one hour before the
            // client stops waiting.
            @__ctrl.AsyncPostBackTimeout = 3600;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image __BuildControlImage2() {
            System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Image();
            this.Image2 = @__ctrl;
            // The skin from the page's stylesheet theme is applied before the properties below, so
            // each explicit setting here overrides the skin's value.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image2";
            @__ctrl.ImageUrl = "~/images/black-hosts-16.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image __BuildControlNotificationImage() {
            System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Image();
            this.NotificationImage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            // The form places this image directly before the Notification label, with 5px of
            // padding between the icon and the text.
            @__ctrl.ID = "NotificationImage";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
            @__ctrl.Attributes.Add("style", "padding-right: 5px;");
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label __BuildControlNotification() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Notification = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Notification";
            // No text is set, so the label renders empty until page code assigns it.
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlHostTypes() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            this.HostTypes = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "HostTypes";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Parse("200px");
            @__ctrl.DropDownWidth = System.Web.UI.WebControls.Unit.Parse("300px");
            @__ctrl.AutoPostBack = false;
            @__ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains;
            @__ctrl.AllowCustomText = false;
            @__ctrl.MarkFirstMatch = false;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlOperatingSystems() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            this.OperatingSystems = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "OperatingSystems";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Parse("200px");
            @__ctrl.DropDownWidth = System.Web.UI.WebControls.Unit.Parse("300px");
            @__ctrl.AutoPostBack = false;
            @__ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains;
            @__ctrl.AllowCustomText = false;
            @__ctrl.MarkFirstMatch = false;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton __BuildControlGenerateButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.GenerateButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenerateButton";
            @__ctrl.CssClass = "stLink2";
            @__ctrl.Text = "Generate CSV Template";
            // Added through Attributes, so it renders only as a plain HTML attribute on the link;
            // the postback is stopped by OnClientClick below.
            @__ctrl.Attributes.Add("AutoPostBack", "false");
            // With validation off, the click does not run any validators on the page.
            @__ctrl.CausesValidation = false;
            // The script's false return cancels the click's postback, so the browser only fetches
            // the template and no postback reaches the server.
            @__ctrl.OnClientClick = "return openTemplate();";
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadUpload __BuildControlRadUpload1() {
            Telerik.Web.UI.RadUpload @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadUpload();
            this.RadUpload1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadUpload1";
            // None hides the upload control's optional client buttons.
            @__ctrl.ControlObjectsVisibility = Telerik.Web.UI.ControlObjectsVisibility.None;
            // An upload with the same file name replaces the file already in ~/upload.
            @__ctrl.OverwriteExistingFiles = true;
            @__ctrl.Skin = "Metro";
            @__ctrl.TargetFolder = "~/upload";
            string[] __fileExtensions;
            __fileExtensions = new string[1];
            __fileExtensions[0] = ".csv";
            // Only .csv is listed, so a file with any other extension is not accepted by the
            // upload control.
            @__ctrl.AllowedFileExtensions = __fileExtensions;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton __BuildControlSubmitButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.SubmitButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SubmitButton";
            @__ctrl.CssClass = "stLink2";
            // Submit posts back without running validators.
            @__ctrl.CausesValidation = false;
            @__ctrl.Text = "Submit";
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton __BuildControlCancelButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.CancelButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CancelButton";
            @__ctrl.CssClass = "stLink2";
            // Cancel also skips validation, so it posts back even when fields on the page are
            // incomplete.
            @__ctrl.CausesValidation = false;
            @__ctrl.Text = "Cancel";
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control4(System.Web.UI.Control __ctrl) {
            System.Web.UI.IParserAccessor __parser;
            __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl(@"
                <div class=""title"">Uploaded files in the target folder:</div>
            "));
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.DataBoundLiteralControl __BuildControl__control6() {
            System.Web.UI.DataBoundLiteralControl @__ctrl;
            // Three static strings and two bound strings, rendered alternately: static 0,
            // FileName, static 1, the size text, static 2.
            @__ctrl = new System.Web.UI.DataBoundLiteralControl(3, 2);
            @__ctrl.TemplateControl = this;
            @__ctrl.SetStaticString(0, @"
                ");
            @__ctrl.SetStaticString(1, @"
                ");
            @__ctrl.SetStaticString(2, " \r\n                <br />\r\n            ");
            // The bound slots are filled only when DataBinding fires, so the repeater must be data
            // bound before render or the slots stay empty.
            @__ctrl.DataBinding += new System.EventHandler(this.__DataBind__control6);
            return @__ctrl;
        }
        
        public void __DataBind__control6(object sender, System.EventArgs e) {
            System.Web.UI.DataBoundLiteralControl @__ctrl;
            @__ctrl = ((System.Web.UI.DataBoundLiteralControl)(sender));
            System.Web.UI.WebControls.RepeaterItem Container;
            // The binding container is the RepeaterItem holding this literal, and its DataItem is
            // the current element of the repeater's data source.
            Container = ((System.Web.UI.WebControls.RepeaterItem)(@__ctrl.BindingContainer));
            // FileName is HTML-encoded, so markup characters in a file name show as text.
            @__ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "FileName")), System.Globalization.CultureInfo.CurrentCulture));
            // ContentLength is turned into text with a suffix, for example 2048 becomes "2048
            // bytes"; ToString is called on the Eval result directly, so that result must not be
            // null.
            @__ctrl.SetDataBoundString(1, System.Convert.ToString(((System.Web.UI.DataBinder.Eval(Container.DataItem, "ContentLength").ToString() + " bytes")), System.Globalization.CultureInfo.CurrentCulture));
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control5(System.Web.UI.Control __ctrl) {
            System.Web.UI.DataBoundLiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control6();
            System.Web.UI.IParserAccessor __parser;
            __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Repeater __BuildControlrepeaterResults() {
            System.Web.UI.WebControls.Repeater @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Repeater();
            this.repeaterResults = @__ctrl;
            // Both templates wrap the builder methods above; the repeater runs the header builder
            // once and the item builder for each data element.
            @__ctrl.HeaderTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control4));
            @__ctrl.ItemTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control5));
            @__ctrl.ID = "repeaterResults";
            // Starts hidden, so neither template renders unless Visible is set true later in the
            // request.
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label __BuildControllabelNoInvalidResults1() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.labelNoInvalidResults1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "labelNoInvalidResults1";
            // Hidden by default, with fixed green text; it shows only if Visible is turned on
            // later.
            @__ctrl.Visible = false;
            @__ctrl.Attributes.Add("style", "color:green;");
            System.Web.UI.IParserAccessor __parser;
            __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("No invalid files"));
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control7(System.Web.UI.Control __ctrl) {
            System.Web.UI.IParserAccessor __parser;
            __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl(@"
                                    Invalid files:<br>
                                "));
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.DataBoundLiteralControl __BuildControl__control9() {
            System.Web.UI.DataBoundLiteralControl @__ctrl;
            // Four static strings around three bound ones: the file name, the size and the mime
            // type each follow their label from the static parts.
            @__ctrl = new System.Web.UI.DataBoundLiteralControl(4, 3);
            @__ctrl.TemplateControl = this;
            @__ctrl.SetStaticString(0, @"
                                    File:
                                    ");
            @__ctrl.SetStaticString(1, @"
                                    <br />
                                    File Size:
                                    ");
            @__ctrl.SetStaticString(2, @"
                                    <br />
                                    Mime-type:
                                    ");
            @__ctrl.SetStaticString(3, @"
                                    <br /><br />
                                ");
            @__ctrl.DataBinding += new System.EventHandler(this.__DataBind__control9);
            return @__ctrl;
        }
        
        public void __DataBind__control9(object sender, System.EventArgs e) {
            System.Web.UI.DataBoundLiteralControl @__ctrl;
            @__ctrl = ((System.Web.UI.DataBoundLiteralControl)(sender));
            System.Web.UI.WebControls.RepeaterItem Container;
            Container = ((System.Web.UI.WebControls.RepeaterItem)(@__ctrl.BindingContainer));
            @__ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "FileName")), System.Globalization.CultureInfo.CurrentCulture));
            @__ctrl.SetDataBoundString(1, System.Convert.ToString(((System.Web.UI.DataBinder.Eval(Container.DataItem, "ContentLength").ToString() + " bytes")), System.Globalization.CultureInfo.CurrentCulture));
            // ContentType is HTML-encoded like FileName; like ContentLength, ToString is called on
            // its Eval result, so neither value may be null.
            @__ctrl.SetDataBoundString(2, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "ContentType").ToString()), System.Globalization.CultureInfo.CurrentCulture));
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control8(System.Web.UI.Control __ctrl) {
            System.Web.UI.DataBoundLiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control9();
            System.Web.UI.IParserAccessor __parser;
            __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Repeater __BuildControlrepeaterInvalidResults1() {
            System.Web.UI.WebControls.Repeater @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Repeater();
            this.repeaterInvalidResults1 = @__ctrl;
            @__ctrl.HeaderTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control7));
            @__ctrl.ItemTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control8));
            @__ctrl.ID = "repeaterInvalidResults1";
            // Hidden at start, like repeaterResults.
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlForm __BuildControlform1() {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            @__ctrl.ID = "form1";
            // The locals are only declared here; the order of the AddParsedSubObject calls below,
            // not of these declarations, sets the render order.
            Telerik.Web.UI.RadScriptManager __ctrl1;
            System.Web.UI.WebControls.LinkButton __ctrl11;
            System.Web.UI.WebControls.Repeater __ctrl12;
            System.Web.UI.WebControls.Label __ctrl13;
            System.Web.UI.WebControls.Repeater __ctrl14;
            System.Web.UI.WebControls.Image __ctrl2;
            System.Web.UI.WebControls.Image __ctrl3;
            System.Web.UI.WebControls.Label __ctrl4;
            Telerik.Web.UI.RadComboBox __ctrl5;
            Telerik.Web.UI.RadComboBox __ctrl6;
            System.Web.UI.WebControls.LinkButton __ctrl7;
            Telerik.Web.UI.RadUpload __ctrl8;
            System.Web.UI.WebControls.LinkButton __ctrl9;
            System.Web.UI.IParserAccessor __parser;
            __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            // The script manager is the form's first control child, ahead of the Telerik combo
            // boxes and upload control that follow it.
            __ctrl1 = this.__BuildControlRadScriptManager1();
            __parser.AddParsedSubObject(__ctrl1);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n        <div id" +
                        "=\"innerPageContainer\" class=\"innerPageContainer\" style=\"overflow: visible;\">\r\n   " +
                        "         <div id=\"paddingContainer\" class=\"paddingContainer\">\r\n         <div clas" +
                        "s=\"title\">"));
            __ctrl2 = this.__BuildControlImage2();
            __parser.AddParsedSubObject(__ctrl2);
            // Static markup between controls is cut from the page's string resource by start
            // offset and length. The slices run back to back: 0+575=575, 575+2012=2587,
            // 2587+433=3020, ending at 3020+4298=7318. The last argument marks a slice as
            // ASCII-only.
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(0, 575, true));
            __ctrl3 = this.__BuildControlNotificationImage();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlNotification();
            __parser.AddParsedSubObject(__ctrl4);
            // Each offset and length must match the resource exactly, or the literal reads the
            // wrong characters.
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(575, 2012, true));
            __ctrl5 = this.__BuildControlHostTypes();
            __parser.AddParsedSubObject(__ctrl5);
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(2587, 433, true));
            __ctrl6 = this.__BuildControlOperatingSystems();
            __parser.AddParsedSubObject(__ctrl6);
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(3020, 4298, true));
            __ctrl7 = this.__BuildControlGenerateButton();
            __parser.AddParsedSubObject(__ctrl7);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<br /><br />\r\n        "));
            __ctrl8 = this.__BuildControlRadUpload1();
            __parser.AddParsedSubObject(__ctrl8);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n            "));
            __ctrl9 = this.__BuildControlSubmitButton();
            __parser.AddParsedSubObject(__ctrl9);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n            "));
            __ctrl11 = this.__BuildControlCancelButton();
            __parser.AddParsedSubObject(__ctrl11);
            // Closes a table cell and row and opens the next row, so the result elements below sit
            // in a row under the buttons.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n          </td>\r\n      </tr>\r\n      <tr>\r\n        <td>\r\n          "));
            __ctrl12 = this.__BuildControlrepeaterResults();
            __parser.AddParsedSubObject(__ctrl12);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("   \r\n         "));
            __ctrl13 = this.__BuildControllabelNoInvalidResults1();
            __parser.AddParsedSubObject(__ctrl13);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        "));
            __ctrl14 = this.__BuildControlrepeaterInvalidResults1();
            __parser.AddParsedSubObject(__ctrl14);
            // Closes the table and the three container divs opened at the start of the form.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl(@"
                             
        </td>
      </tr>
    </table>
        </div>
        </div>
        </div>
    "));
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControlTree(global::ASP.passwords_hosts_import_aspx __ctrl) {
            // Always forces encryption of this page's view state, whether or not any control asks
            // for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            // Runs before any control is built, so the culture set here is in place for everything
            // the builders below create.
            this.InitializeCulture();
            System.Web.UI.HtmlControls.HtmlHead __ctrl1;
            System.Web.UI.HtmlControls.HtmlForm __ctrl2;
            System.Web.UI.IParserAccessor __parser;
            // The argument is the page itself, so the doctype text, head, form and closing tags
            // become the page's direct children in that order.
            __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            __ctrl1 = this.__BuildControlHead1();
            __parser.AddParsedSubObject(__ctrl1);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n<body>\r\n    "));
            __ctrl2 = this.__BuildControlform1();
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n</body>\r\n</html>\r\n"));
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            // Must run before __BuildControlTree, because the form builder reads its markup slices
            // from this resource; offset 0 means slices are measured from its start.
            this.SetStringResourcePointer(global::ASP.passwords_hosts_import_aspx.__stringResource, 0);
            this.__BuildControlTree(this);
            // Attached after the tree is built; a change to either listed file marks this page as
            // out of date.
            this.AddWrappedFileDependencies(global::ASP.passwords_hosts_import_aspx.__fileDependencies);
            // ValidateInput turns on request validation, so form, query string and cookie values
            // are checked for markup-like input when they are read.
            this.Request.ValidateInput();
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            // Returns a fixed value that identifies this page type to the page framework.
            return 1534971737;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
    }
}
