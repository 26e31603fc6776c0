/*
 * Builds and serves the admin page for adding an account-type image: a form with a name text box,
 * a single-file Telerik upload limited to image extensions, Save and Cancel links, two validators
 * that report through a message-box summary, and two hidden repeaters that list valid and invalid
 * uploaded files. FrameworkInitialize points the page at its shared string resource and then calls
 * __BuildControlTree, which builds the head and the form. Each __BuildControl method creates one
 * control, stores it in an inherited field and returns it, so its parent can add it in markup
 * order. Static fields hold the string resource and file dependencies, which the first constructed
 * instance loads for all later ones. Client script written at render time ties the text box and
 * the upload to focus and validation by their client IDs.
 */
namespace ASP {
    
    
    /// <summary>
    ///admin_customimages_add_aspx
    ///</summary>
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
    public class admin_customimages_add_aspx : admin_customimages_add {
        
        /// <summary>
        /// Set to true once an instance has loaded the shared string resource and dependencies; the
        /// static constructor starts it at false, and the instance constructor checks it so later
        /// instances reuse the loaded values.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// The page's string resource, read by the first instance and shared by all;
        /// FrameworkInitialize hands it to SetStringResourcePointer so resource-based literals and
        /// WriteUTF8ResourceString can read from it by offset and length.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Wrapped form of the two dependency paths set in the constructor, attached to every
        /// instance in FrameworkInitialize.
        /// </summary>
        private static object @__fileDependencies;
        
        /// <summary>
        ///__BuildControl__control2
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlLink __BuildControl__control2() {
            // Builds a stylesheet link for the head; the href is app-relative, so HtmlLink
            // resolves the tilde against the application root when it renders, while rel and type
            // are written as plain attributes through IAttributeAccessor.
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControl__control3
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlLink __BuildControl__control3() {
            // Same pattern as __BuildControl__control2 for the menu stylesheet; it is added to the
            // head right after the first link, so its rules come later in the cascade.
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/Menu.Metro.css";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControl__control4
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control4() {
            // Creates an empty title element; nothing in this class sets its text.
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControllitHead
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Literal __BuildControllitHead() {
            // Assigns the literal to the litHead field before returning it, so page code can fill
            // it; a Literal with no Text renders nothing.
            System.Web.UI.WebControls.Literal @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Literal();
            this.litHead = @__ctrl;
            @__ctrl.ID = "litHead";
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlRadCodeBlock1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadCodeBlock __BuildControlRadCodeBlock1() {
            // The block's content is not built as child controls; a render delegate writes it
            // instead, so __RenderRadCodeBlock1 reads control client IDs at render time, when they
            // are final.
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            this.RadCodeBlock1 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock1";
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock1));
            return @__ctrl;
        }
        
        /// <summary>
        ///__RenderRadCodeBlock1
        ///</summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            // Writes the script in pieces, splicing in AccountType.ClientID for the delayed focus
            // call and RadUpload1.ClientID twice inside validateRadUpload; the rest of the script
            // comes from the string resource through the offset and length pairs below, which must
            // match the resource set in FrameworkInitialize.
            __w.Write("\r\n<script type=\"text/javascript\">\r\n    function pageLoad() {\r\n        //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue\r\n        setTimeout(function () {\r\n            document.getElementById(\'");
            __w.Write(this.AccountType.ClientID);
            // validateRadUpload begins by marking the arguments invalid, so the validator fails
            // unless later script sets IsValid to true; its name must match
            // CustomValidator1.ClientValidationFunction.
            __w.Write("\').focus();\r\n        }, 500);\r\n\r\n    }\r\n\r\n    function validateRadUpload(source, e) {\r\n        e.IsValid = false;\r\n\r\n        var upload = $find(\"");
            __w.Write(this.RadUpload1.ClientID);
            this.WriteUTF8ResourceString(__w, 0, 506, true);
            __w.Write(this.RadUpload1.ClientID);
            this.WriteUTF8ResourceString(__w, 506, 508, true);
        }
        
        /// <summary>
        ///__BuildControlHead1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlHead __BuildControlHead1() {
            // Builds all head children first, then adds them in markup order: the two stylesheet
            // links, the script include text, the title, litHead and the code block. The order of
            // the AddParsedSubObject calls is the order of the rendered head.
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            this.Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink __ctrl2 = this.__BuildControl__control2();
            System.Web.UI.HtmlControls.HtmlLink __ctrl3 = this.__BuildControl__control3();
            System.Web.UI.HtmlControls.HtmlTitle __ctrl4 = this.__BuildControl__control4();
            System.Web.UI.WebControls.Literal __ctrl5 = this.__BuildControllitHead();
            Telerik.Web.UI.RadCodeBlock __ctrl6 = this.__BuildControlRadCodeBlock1();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(__ctrl3);
            // The script tags are literal text with root-relative src paths written as-is; they
            // come before litHead and the code block, so script in those later elements runs after
            // jQuery has loaded.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.9.1.min.js\"></script>\r\n" +
                        "<script type=\"text/javascript\" src=\"/App_JScript/cs_library-7623.min.js\"></script" +
                        ">\r\n"));
            __parser.AddParsedSubObject(__ctrl4);
            __parser.AddParsedSubObject(__ctrl5);
            __parser.AddParsedSubObject(__ctrl6);
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlRadScriptManager1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadScriptManager __BuildControlRadScriptManager1() {
            // AsyncPostBackTimeout is in seconds, so a partial postback may run for up to an hour
            // (3600 s) before the client reports a timeout.
            Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadScriptManager();
            this.RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            ((System.Web.UI.ScriptManager)(@__ctrl)).AsyncPostBackTimeout = 3600;
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlImage2
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Image __BuildControlImage2() {
            // ApplyStyleSheetSkin is called before the ID and properties are set, so
            // stylesheet-theme skin values are applied first and the explicit ImageUrl and
            // ImageAlign then override them; every builder that calls it keeps the same order.
            System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Image();
            this.Image2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image2";
            @__ctrl.ImageUrl = "~/images/black-custom-images-16.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline;
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlLabel2
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLabel2() {
            // Label for the account type box; its required marker is separate markup text added
            // after it in __BuildControlform1.
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Label2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label2";
            @__ctrl.Text = "Account Type Name";
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlAccountType
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlAccountType() {
            // The width is parsed with InstalledUICulture, so "220px" becomes a 220-pixel unit
            // whatever the request culture is; MaxLength 50 makes the rendered input stop at 50
            // characters in the browser.
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.AccountType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AccountType";
            System.Web.UI.WebControls.Unit __unitLength = System.Web.UI.WebControls.Unit.Parse("220px", System.Globalization.CultureInfo.InstalledUICulture);
            @__ctrl.Width = __unitLength;
            @__ctrl.MaxLength = 50;
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlLabel1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLabel1() {
            // Label for the upload control, with its required marker likewise added as separate
            // markup.
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Label1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label1";
            @__ctrl.Text = "Upload Image";
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlRadUpload1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadUpload __BuildControlRadUpload1() {
            // With TargetFolder set, accepted files are saved under ~/images/lookupimages/, and
            // OverwriteExistingFiles lets a new file replace one of the same name there. Only
            // .png, .gif and .jpg are listed, so photo.jpeg or logo.bmp falls outside the list.
            // MaxFileInputsCount 1 and hidden control objects leave a single file input with no
            // add or remove buttons; fileSelected is the client handler called when a file is
            // chosen.
            Telerik.Web.UI.RadUpload @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadUpload();
            this.RadUpload1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadUpload1";
            @__ctrl.ControlObjectsVisibility = Telerik.Web.UI.ControlObjectsVisibility.None;
            @__ctrl.OverwriteExistingFiles = true;
            ((Telerik.Web.UI.RadWebControl)(@__ctrl)).Skin = "Metro";
            @__ctrl.OnClientFileSelected = "fileSelected";
            @__ctrl.TargetFolder = "~/images/lookupimages/";
            @__ctrl.AllowedFileExtensions = new string[] {
                    ".png",
                    ".gif",
                    ".jpg"};
            @__ctrl.MaxFileInputsCount = 1;
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlCustomValidator1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.CustomValidator __BuildControlCustomValidator1() {
            // No ControlToValidate is set, so the check runs through validateRadUpload on the
            // client without being tied to a field's value; Display None keeps the message out of
            // the page, so it surfaces through ValidationSummary1.
            System.Web.UI.WebControls.CustomValidator @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CustomValidator();
            this.CustomValidator1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CustomValidator1";
            @__ctrl.ClientValidationFunction = "validateRadUpload";
            @__ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
            @__ctrl.ErrorMessage = "Please select an image file first.";
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlSaveButton
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.LinkButton __BuildControlSaveButton() {
            // CausesValidation makes a click run AccountTypeFieldValidator and CustomValidator1
            // first, so an empty name or a missing image stops the postback on the client and
            // shows the summary box.
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.SaveButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SaveButton";
            @__ctrl.CssClass = "stLink2";
            @__ctrl.CausesValidation = true;
            @__ctrl.ToolTip = "Save the new Account Type Image";
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("Save"));
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlCancelButton
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.LinkButton __BuildControlCancelButton() {
            // CausesValidation false lets Cancel post back even when the name is empty and no file
            // is chosen.
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.CancelButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CancelButton";
            @__ctrl.CssClass = "stLink2";
            @__ctrl.CausesValidation = false;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("Cancel"));
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControl__control5
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control5(System.Web.UI.Control __ctrl) {
            // Header template of repeaterResults: static markup instantiated once into the header
            // item, above the file list.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n            <div class=\"title\">\r\n                Uploaded files in the target fold" +
                        "er:</div>\r\n        "));
        }
        
        /// <summary>
        ///__BuildControl__control7
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.DataBoundLiteralControl __BuildControl__control7() {
            // Three static strings around two data-bound slots render as static 0, value 0, static
            // 1, value 1, static 2. For FileName "a.png" and ContentLength 1024, the output is an
            // indent, a.png, a line break and indent, "1024 bytes", then the closing <br />.
            // TemplateControl is set so the control resolves against this page.
            System.Web.UI.DataBoundLiteralControl __ctrl;
            __ctrl = new System.Web.UI.DataBoundLiteralControl(3, 2);
            __ctrl.TemplateControl = this;
            __ctrl.SetStaticString(0, "\r\n            ");
            __ctrl.SetStaticString(1, "\r\n            ");
            __ctrl.SetStaticString(2, "\r\n            <br />\r\n        ");
            __ctrl.DataBinding += new System.EventHandler(this.__DataBind__control7);
            return __ctrl;
        }
        
        /// <summary>
        ///__DataBind__control7
        ///</summary>
        public void __DataBind__control7(object sender, System.EventArgs e) {
            // Runs when the repeater item is data-bound. BindingContainer is the RepeaterItem that
            // the template was instantiated in, and DataBinder.Eval reads FileName and
            // ContentLength from its DataItem by name, so any bound object needs both members; the
            // name is HTML encoded, while the size is turned into text with " bytes" appended.
            System.Web.UI.DataBoundLiteralControl __ctrl = ((System.Web.UI.DataBoundLiteralControl)(sender));
            System.Web.UI.WebControls.RepeaterItem Container = ((System.Web.UI.WebControls.RepeaterItem)(__ctrl.BindingContainer));
            __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "FileName")), System.Globalization.CultureInfo.CurrentCulture));
            __ctrl.SetDataBoundString(1, System.Convert.ToString((System.Web.UI.DataBinder.Eval(Container.DataItem, "ContentLength").ToString() 
                                + " bytes"), System.Globalization.CultureInfo.CurrentCulture));
        }
        
        /// <summary>
        ///__BuildControl__control6
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control6(System.Web.UI.Control __ctrl) {
            // Item template for repeaterResults: it builds a fresh literal for each item, so each
            // row binds its own DataItem.
            System.Web.UI.DataBoundLiteralControl __ctrl2 = this.__BuildControl__control7();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl2);
        }
        
        /// <summary>
        ///__BuildControlrepeaterResults
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Repeater __BuildControlrepeaterResults() {
            // The header and item templates are wrapped in CompiledTemplateBuilder delegates and
            // instantiated per header and per item when the repeater is bound. The repeater starts
            // hidden, so no list renders until code sets Visible to true and binds a data source.
            System.Web.UI.WebControls.Repeater @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Repeater();
            this.repeaterResults = @__ctrl;
            @__ctrl.HeaderTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control5));
            @__ctrl.ItemTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control6));
            @__ctrl.ID = "repeaterResults";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControllabelNoInvalidResults1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControllabelNoInvalidResults1() {
            // Starts hidden like the repeaters, so the green "No invalid files" text renders only
            // after Visible is set to true; the style is passed as a raw attribute string and
            // renders as written.
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.labelNoInvalidResults1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "labelNoInvalidResults1";
            @__ctrl.Visible = false;
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("Style", "color: green;");
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("No invalid files"));
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControl__control8
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control8(System.Web.UI.Control __ctrl) {
            // Header text of the invalid-files list, with a line break before the items.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n            Invalid files:<br>\r\n        "));
        }
        
        /// <summary>
        ///__BuildControl__control10
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.DataBoundLiteralControl __BuildControl__control10() {
            // Four static strings and three bound slots alternate as in __BuildControl__control7,
            // adding a Mime-type row. For FileName "b.exe", ContentLength 2048 and ContentType
            // "application/octet-stream", it renders File: b.exe, File Size: 2048 bytes and
            // Mime-type: application/octet-stream on separate lines, then two breaks.
            System.Web.UI.DataBoundLiteralControl __ctrl;
            __ctrl = new System.Web.UI.DataBoundLiteralControl(4, 3);
            __ctrl.TemplateControl = this;
            __ctrl.SetStaticString(0, "\r\n            File:\r\n            ");
            __ctrl.SetStaticString(1, "\r\n            <br />\r\n            File Size:\r\n            ");
            __ctrl.SetStaticString(2, "\r\n            <br />\r\n            Mime-type:\r\n            ");
            __ctrl.SetStaticString(3, "\r\n            <br />\r\n            <br />\r\n        ");
            __ctrl.DataBinding += new System.EventHandler(this.__DataBind__control10);
            return __ctrl;
        }
        
        /// <summary>
        ///__DataBind__control10
        ///</summary>
        public void __DataBind__control10(object sender, System.EventArgs e) {
            // Reads the same FileName and ContentLength members as __DataBind__control7, plus
            // ContentType, so items bound here need all three.
            System.Web.UI.DataBoundLiteralControl __ctrl = ((System.Web.UI.DataBoundLiteralControl)(sender));
            System.Web.UI.WebControls.RepeaterItem Container = ((System.Web.UI.WebControls.RepeaterItem)(__ctrl.BindingContainer));
            __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "FileName")), System.Globalization.CultureInfo.CurrentCulture));
            __ctrl.SetDataBoundString(1, System.Convert.ToString((System.Web.UI.DataBinder.Eval(Container.DataItem, "ContentLength").ToString() 
                                + " bytes"), System.Globalization.CultureInfo.CurrentCulture));
            // The content type is HTML encoded before output, since it comes from the posted
            // request and could contain markup.
            __ctrl.SetDataBoundString(2, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "ContentType").ToString()), System.Globalization.CultureInfo.CurrentCulture));
        }
        
        /// <summary>
        ///__BuildControl__control9
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control9(System.Web.UI.Control __ctrl) {
            // Item template for repeaterInvalidResults1, with one literal per bound item.
            System.Web.UI.DataBoundLiteralControl __ctrl2 = this.__BuildControl__control10();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl2);
        }
        
        /// <summary>
        ///__BuildControlrepeaterInvalidResults1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Repeater __BuildControlrepeaterInvalidResults1() {
            // Hidden until code shows and binds it, like repeaterResults; its templates are the
            // invalid-files header and item builders.
            System.Web.UI.WebControls.Repeater @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Repeater();
            this.repeaterInvalidResults1 = @__ctrl;
            @__ctrl.HeaderTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control8));
            @__ctrl.ItemTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control9));
            @__ctrl.ID = "repeaterInvalidResults1";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlAccountTypeFieldValidator
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RequiredFieldValidator __BuildControlAccountTypeFieldValidator() {
            // ControlToValidate names the AccountType text box by its ID string, so renaming that
            // box means changing this value. An empty or whitespace-only entry fails, and with
            // Display None the message appears only in the summary.
            System.Web.UI.WebControls.RequiredFieldValidator @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.RequiredFieldValidator();
            this.AccountTypeFieldValidator = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AccountTypeFieldValidator";
            @__ctrl.ControlToValidate = "AccountType";
            @__ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
            @__ctrl.ErrorMessage = "Account Type is a required field";
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlValidationSummary1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ValidationSummary __BuildControlValidationSummary1() {
            // ShowMessageBox with ShowSummary false gathers the ErrorMessage of each failing
            // validator into a browser alert instead of inline text.
            System.Web.UI.WebControls.ValidationSummary @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ValidationSummary();
            this.ValidationSummary1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ValidationSummary1";
            @__ctrl.ShowMessageBox = true;
            @__ctrl.ShowSummary = false;
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlpopupmessage
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlpopupmessage() {
            // An empty div carrying the ID and class popupmessage; with an ID it is a server
            // control that page code can reach through the popupmessage field.
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.popupmessage = @__ctrl;
            @__ctrl.ID = "popupmessage";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("class", "popupmessage");
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlform1
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlForm __BuildControlform1() {
            // Creates every form child first, which also fills each control field, then adds them
            // in markup order between literal and resource-based text. The resource-based literals
            // take their text from the shared string resource by the offset and length pairs
            // shown, so they depend on the resource read in the constructor. The order of the
            // AddParsedSubObject calls is the render order, so moving a call moves that element in
            // the page.
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            @__ctrl.ID = "form1";
            Telerik.Web.UI.RadScriptManager __ctrl2 = this.__BuildControlRadScriptManager1();
            System.Web.UI.WebControls.Image __ctrl4 = this.__BuildControlImage2();
            System.Web.UI.WebControls.Label __ctrl6 = this.__BuildControlLabel2();
            System.Web.UI.WebControls.TextBox __ctrl7 = this.__BuildControlAccountType();
            System.Web.UI.WebControls.Label __ctrl8 = this.__BuildControlLabel1();
            Telerik.Web.UI.RadUpload __ctrl9 = this.__BuildControlRadUpload1();
            System.Web.UI.WebControls.CustomValidator __ctrl10 = this.__BuildControlCustomValidator1();
            System.Web.UI.WebControls.LinkButton __ctrl11 = this.__BuildControlSaveButton();
            System.Web.UI.WebControls.LinkButton __ctrl12 = this.__BuildControlCancelButton();
            System.Web.UI.WebControls.Repeater __ctrl13 = this.__BuildControlrepeaterResults();
            System.Web.UI.WebControls.Label __ctrl14 = this.__BuildControllabelNoInvalidResults1();
            System.Web.UI.WebControls.Repeater __ctrl15 = this.__BuildControlrepeaterInvalidResults1();
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl16 = this.__BuildControlAccountTypeFieldValidator();
            System.Web.UI.WebControls.ValidationSummary __ctrl17 = this.__BuildControlValidationSummary1();
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl18 = this.__BuildControlpopupmessage();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(1014, 258, true));
            __parser.AddParsedSubObject(__ctrl4);
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(1272, 746, true));
            __parser.AddParsedSubObject(__ctrl6);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<span class=\"requiredField\">*</span> \r\n        </td>\r\n        <td valign=\"top\">\r\n        "));
            __parser.AddParsedSubObject(__ctrl7);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        </td>\r\n    </tr>\r\n    <tr>\r\n        <td valign=\"top\">\r\n        "));
            __parser.AddParsedSubObject(__ctrl8);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<span class=\"requiredField\">*</span> \r\n        </td>\r\n        <td valign=\"top\">\r\n            "));
            __parser.AddParsedSubObject(__ctrl9);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl(" \r\n            "));
            __parser.AddParsedSubObject(__ctrl10);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        </td>\r\n    </tr>\r\n    </table>\r\n    <div class=\"line\" style=\"width: 39" +
                        "5px;\"></div>\r\n    <div style=\"margin-top: 8px; width: 395px; text-align: right;\"" +
                        ">\r\n        "));
            __parser.AddParsedSubObject(__ctrl11);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        "));
            __parser.AddParsedSubObject(__ctrl12);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        </div>\r\n</div>\r\n\r\n        "));
            __parser.AddParsedSubObject(__ctrl13);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            __parser.AddParsedSubObject(__ctrl14);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            __parser.AddParsedSubObject(__ctrl15);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n    "));
            __parser.AddParsedSubObject(__ctrl16);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            __parser.AddParsedSubObject(__ctrl17);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        <!-- popupmessage is used to display a message from the bottom o" +
                        "f the screen informing the user of certain progress to their actions -->" +
                        "\r\n        "));
            __parser.AddParsedSubObject(__ctrl18);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    </div>\r\n        </div>\r\n    "));
            return @__ctrl;
        }
        
        /// <summary>
        ///__BuildControlTree
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControlTree(admin_customimages_add_aspx __ctrl) {
            // Encryption is set to Always before any control exists, so view state for this page
            // is encrypted whatever the controls request; InitializeCulture runs before the build,
            // so culture settings are in place while controls are created.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            __ctrl.InitializeCulture();
            System.Web.UI.HtmlControls.HtmlHead __ctrl2 = this.__BuildControlHead1();
            System.Web.UI.HtmlControls.HtmlForm __ctrl3 = this.__BuildControlform1();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The page itself receives the doctype and opening html text, the head, the body
            // opening, the form and then the closing text, which gives the document outline in
            // that order.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n<body>\r\n    "));
            __parser.AddParsedSubObject(__ctrl3);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n</body>\r\n</html>"));
        }
        
        /// <summary>
        ///FrameworkInitialize
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void FrameworkInitialize() {
            // The order matters: the string resource pointer must be set before
            // __BuildControlTree, because the form build calls CreateResourceBasedLiteralControl
            // and the code block later writes resource strings. File dependencies are attached
            // once the tree exists, and ValidateInput turns on request validation, so form, query
            // string and cookie values are checked for markup when they are first read.
            base.FrameworkInitialize();
            this.SetStringResourcePointer(ASP.admin_customimages_add_aspx.@__stringResource, 0);
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(ASP.admin_customimages_add_aspx.@__fileDependencies);
            this.Request.ValidateInput();
        }
        
        /// <summary>
        ///GetTypeHashCode
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        public override int GetTypeHashCode() {
            // Returns the same fixed value for every instance of the page.
            return 133457290;
        }
        
        /// <summary>
        ///ProcessRequest
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            // Hands request processing straight to the base class.
            base.ProcessRequest(context);
        }
        
        /// <summary>
        ///Initialize
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        static admin_customimages_add_aspx() {
            // Starts the shared state unloaded, so the first constructed instance reads the
            // resource and dependencies.
            ASP.admin_customimages_add_aspx.@__initialized = false;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        public admin_customimages_add_aspx() {
            string[] dependencies;
            // AppRelativeVirtualPath is set on every instance, before the shared-state check.
            this.AppRelativeVirtualPath = "~/admin/customimages/add.aspx";
            // Only while the static flag is false does an instance read the string resource and
            // wrap the two dependency paths, the markup file and its VB code file; the flag is set
            // last, and later instances skip this block.
            if ((ASP.admin_customimages_add_aspx.@__initialized == false)) {
                ASP.admin_customimages_add_aspx.@__stringResource = this.ReadStringResource();
                dependencies = new string[2];
                dependencies[0] = "~/admin/customimages/add.aspx";
                dependencies[1] = "~/admin/customimages/add.aspx.vb";
                ASP.admin_customimages_add_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                ASP.admin_customimages_add_aspx.@__initialized = true;
            }
        }
        
        protected override bool SupportAutoEvents {
            get {
                // Returning false turns off automatic wiring of page events by method name, so a
                // handler is not bound just because of its name and has to be attached explicitly.
                return false;
            }
        }
    }
}
namespace __ASP {
    using System;
    
    
    /// <summary>
    ///FastObjectFactory_app_web_add_aspx_48502316
    ///</summary>
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
    internal class FastObjectFactory_app_web_add_aspx_48502316 {
        
        /// <summary>
        /// The private constructor keeps the factory itself from being instantiated, so it is used
        /// through its static create method.
        /// </summary>
        private FastObjectFactory_app_web_add_aspx_48502316() {
        }
        
        /// <summary>
        ///Create_ASP_admin_customimages_add_aspx
        ///</summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        public static object Create_ASP_admin_customimages_add_aspx() {
            // Calls the page constructor directly, so each call returns a separate page that runs
            // the constructor's shared-state check.
            return new ASP.admin_customimages_add_aspx();
        }
    }
}
