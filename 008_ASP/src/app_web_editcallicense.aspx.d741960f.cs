/*
 * Builds the server-side control tree for a page that edits license details: a registration name,
 * a license count, an expiry value, a multi-line registration key, and Save and Cancel link
 * buttons. Three required-field validators report only through a summary shown as a message box.
 * Static markup between controls comes partly from inline literals and partly from slices of a
 * string resource. That resource and the page's file-dependency list are loaded once by the first
 * instance's constructor and then shared by every later instance. On each request,
 * FrameworkInitialize sets the resource pointer, builds the head and form under the page,
 * registers the file dependencies and turns on request validation, in that order.
 */
namespace ASP {
    
    
    /// <summary>
    /// Page type for the ~/error/editcallicense.aspx path. It inherits its control members
    /// (litHead, Head1, form1, the text boxes and so on) from error_editcallicense, and the builder
    /// methods below fill those members in.
    /// </summary>
    public class error_editcallicense_aspx : global::error_editcallicense {
        
        // Fields
        private static bool __initialized;
        /// <summary>
        /// Holds the page's static markup text. Later calls to CreateResourceBasedLiteralControl
        /// read slices of it by offset and length.
        /// </summary>
        private static object __stringResource;
        /// <summary>
        /// Wrapped dependency list built once from the two paths in the constructor and registered
        /// again with each page instance in FrameworkInitialize.
        /// </summary>
        private static object __fileDependencies;
        
        // Constructors
        [System.Diagnostics.DebuggerNonUserCode()]
        public error_editcallicense_aspx() {
            // Set on every instance, before the one-time static setup below runs.
            this.AppRelativeVirtualPath = "~/error/editcallicense.aspx";
            // Only the first constructed instance fills the shared statics; later instances skip
            // straight to using them.
            if ((ASP.error_editcallicense_aspx.__initialized == false)) {
                // Must be loaded before any instance runs FrameworkInitialize, because
                // SetStringResourcePointer passes this object on and the literal slices are cut
                // from it.
                ASP.error_editcallicense_aspx.__stringResource = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(this.ReadStringResource());
                // Two dependencies: the markup file and its VB code-behind file, so a change to
                // either one is tied to this page type.
                string[] fileDependenciesLocal = new string[2];
                fileDependenciesLocal[0] = "~/error/editcallicense.aspx";
                fileDependenciesLocal[1] = "~/error/editcallicense.aspx.vb";
                ASP.error_editcallicense_aspx.__fileDependencies = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(this.GetWrappedFileDependencies(fileDependenciesLocal));
                // Set only after both statics are assigned, so a later instance never sees the
                // flag without the data.
                ASP.error_editcallicense_aspx.__initialized = true;
            }
        }
        
        // Properties
        protected override bool SupportAutoEvents {
            // Returning false means handlers such as Page_Load are not bound by method name; the
            // page's event handlers have to be wired explicitly.
            get {
                return false;
            }
        }
        
        // Methods
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlLink __BuildControl__control2() {
            // Favicon link. The ~ in Href is resolved against the application root when the link
            // renders.
            System.Web.UI.HtmlControls.HtmlLink __ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("rel", "shortcut icon");
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("type", "image/x-icon");
            __ctrl.Href = "~/images/favicon.ico";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlLink __BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlLink __ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            // Stylesheet link. It is added after the favicon and before the title, and that order
            // is the order these elements render in the head.
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("type", "text/css");
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control4() {
            // The title is created with no text, so it renders empty unless the page code assigns
            // Text.
            System.Web.UI.HtmlControls.HtmlTitle __ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Literal __BuildControllitHead() {
            System.Web.UI.WebControls.Literal __ctrl = new System.Web.UI.WebControls.Literal();
            // Stored in the inherited litHead member so page code can write raw markup into the
            // head at run time.
            this.litHead = __ctrl;
            __ctrl.ID = "litHead";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlHead __BuildControlHead1() {
            // Builds the head element. Children render in the order they are added: favicon,
            // stylesheet, title, litHead, then the resource slice.
            System.Web.UI.HtmlControls.HtmlHead __ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            this.Head1 = __ctrl;
            __ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink __ctrl1 = this.__BuildControl__control2();
            System.Web.UI.HtmlControls.HtmlLink __ctrl2;
            System.Web.UI.HtmlControls.HtmlTitle __ctrl3;
            System.Web.UI.WebControls.Literal __ctrl4;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControl__control3();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control4();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControllitHead();
            __parser.AddParsedSubObject(__ctrl4);
            // Static head markup taken from characters 0 to 549 of the string resource. The form's
            // first slice starts at 550, right where this one ends.
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(0, 550, true));
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadScriptManager __BuildControlRadScriptManager1() {
            Telerik.Web.UI.RadScriptManager __ctrl = new Telerik.Web.UI.RadScriptManager();
            this.RadScriptManager1 = __ctrl;
            __ctrl.ID = "RadScriptManager1";
            // The timeout is in seconds, so 3600 lets an asynchronous postback run for up to one
            // hour before the client gives up.
            __ctrl.AsyncPostBackTimeout = 3600;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlImage __BuildControlPasswordstateLogo() {
            System.Web.UI.HtmlControls.HtmlImage __ctrl = new System.Web.UI.HtmlControls.HtmlImage();
            this.PasswordstateLogo = __ctrl;
            __ctrl.ID = "PasswordstateLogo";
            // Src begins with / rather than ~, so it points at the site root, not the application
            // root, and it is not rewritten at render.
            __ctrl.Src = "/images/logos/passwordstate_logo.png";
            __ctrl.Alt = "Passwordstate Home Page";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "float: left; border-style: none; margin-left: -3px; padding-right: 10px;");
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Image __BuildControlImage2() {
            System.Web.UI.WebControls.Image __ctrl = new System.Web.UI.WebControls.Image();
            this.Image2 = __ctrl;
            // The stylesheet-theme skin is applied first, so the ID, ImageUrl and ImageAlign set
            // after it take precedence over skin values. The same order is used in each builder
            // below.
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image2";
            __ctrl.ImageUrl = "~/images/black-error-16.png";
            __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLabel2() {
            System.Web.UI.WebControls.Label __ctrl = new System.Web.UI.WebControls.Label();
            this.Label2 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label2";
            // Caption for the license type row. The value itself goes in the LicenseType label.
            __ctrl.Text = "License Type";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLicenseType() {
            System.Web.UI.WebControls.Label __ctrl = new System.Web.UI.WebControls.Label();
            this.LicenseType = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            // No Text is set here, so this label renders empty until page code fills it.
            __ctrl.ID = "LicenseType";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLabel5() {
            System.Web.UI.WebControls.Label __ctrl = new System.Web.UI.WebControls.Label();
            this.Label5 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label5";
            __ctrl.Text = "Registration Name";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlRegistrationName() {
            System.Web.UI.WebControls.TextBox __ctrl = new System.Web.UI.WebControls.TextBox();
            this.RegistrationName = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RegistrationName";
            // Width of 350 px. The other single-line and multi-line text boxes here share it, so
            // the input column lines up.
            __ctrl.Width = new System.Web.UI.WebControls.Unit(350, System.Web.UI.WebControls.UnitType.Pixel);
            // Caps browser entry at 100 characters. The NoLicenses and SupportExpires boxes use
            // the same limit.
            __ctrl.MaxLength = 100;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLabel1() {
            System.Web.UI.WebControls.Label __ctrl = new System.Web.UI.WebControls.Label();
            this.Label1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label1";
            __ctrl.Text = "License Count";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlNoLicenses() {
            System.Web.UI.WebControls.TextBox __ctrl = new System.Web.UI.WebControls.TextBox();
            this.NoLicenses = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "NoLicenses";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(350, System.Web.UI.WebControls.UnitType.Pixel);
            // The count is entered as free text. Nothing in this page type checks that it is a
            // number, only that it is present.
            __ctrl.MaxLength = 100;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLabel4() {
            System.Web.UI.WebControls.Label __ctrl = new System.Web.UI.WebControls.Label();
            this.Label4 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label4";
            __ctrl.Text = "Expires";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlSupportExpires() {
            System.Web.UI.WebControls.TextBox __ctrl = new System.Web.UI.WebControls.TextBox();
            this.SupportExpires = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "SupportExpires";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(350, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl.MaxLength = 100;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlLabel3() {
            System.Web.UI.WebControls.Label __ctrl = new System.Web.UI.WebControls.Label();
            this.Label3 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label3";
            __ctrl.Text = "Registration Key";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlRegistrationKey() {
            System.Web.UI.WebControls.TextBox __ctrl = new System.Web.UI.WebControls.TextBox();
            this.RegistrationKey = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RegistrationKey";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(350, System.Web.UI.WebControls.UnitType.Pixel);
            // Rows applies only because TextMode is MultiLine, which renders a textarea ten lines
            // high.
            __ctrl.Rows = 10;
            __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.LinkButton __BuildControlSaveButton() {
            System.Web.UI.WebControls.LinkButton __ctrl = new System.Web.UI.WebControls.LinkButton();
            this.SaveButton = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "SaveButton";
            // Both buttons use the stLink2 class, so they are styled as links rather than as
            // buttons.
            __ctrl.CssClass = "stLink2";
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            // The button's visible caption is its child literal, not a Text property.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("Save"));
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.LinkButton __BuildControlCancelButton() {
            System.Web.UI.WebControls.LinkButton __ctrl = new System.Web.UI.WebControls.LinkButton();
            this.CancelButton = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CancelButton";
            __ctrl.CssClass = "stLink2";
            // Turned off so Cancel posts back even when required fields are empty. Otherwise the
            // validators would block leaving the page.
            __ctrl.CausesValidation = false;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("Cancel"));
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RequiredFieldValidator __BuildControlRequiredFieldValidator1() {
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl = new System.Web.UI.WebControls.RequiredFieldValidator();
            this.RequiredFieldValidator1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RequiredFieldValidator1";
            // Matched by ID at run time against the text box built in
            // __BuildControlRegistrationName. Renaming either ID without the other breaks
            // validation with an exception.
            __ctrl.ControlToValidate = "RegistrationName";
            // None suppresses inline output. The message reaches the user only through
            // ValidationSummary1.
            __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
            __ctrl.ErrorMessage = "Registration Name is a required field";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RequiredFieldValidator __BuildControlRequiredFieldValidator2() {
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl = new System.Web.UI.WebControls.RequiredFieldValidator();
            this.RequiredFieldValidator2 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RequiredFieldValidator2";
            // Checks the NoLicenses box, whose visible caption is License Count.
            __ctrl.ControlToValidate = "NoLicenses";
            __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
            __ctrl.ErrorMessage = "License Count is a required field";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RequiredFieldValidator __BuildControlRequiredFieldValidator3() {
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl = new System.Web.UI.WebControls.RequiredFieldValidator();
            this.RequiredFieldValidator3 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RequiredFieldValidator3";
            // Checks the multi-line RegistrationKey box. Whitespace-only input counts as empty for
            // a required-field check.
            __ctrl.ControlToValidate = "RegistrationKey";
            __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
            __ctrl.ErrorMessage = "Registration Key is a required field";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ValidationSummary __BuildControlValidationSummary1() {
            System.Web.UI.WebControls.ValidationSummary __ctrl = new System.Web.UI.WebControls.ValidationSummary();
            this.ValidationSummary1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ValidationSummary1";
            // Fixed height of 67 px. It still takes up layout space even though ShowSummary is
            // false.
            __ctrl.Height = new System.Web.UI.WebControls.Unit(67, System.Web.UI.WebControls.UnitType.Pixel);
            // Errors from all three validators are shown in one browser alert instead of an
            // on-page list.
            __ctrl.ShowMessageBox = true;
            __ctrl.ShowSummary = false;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlForm __BuildControlform1() {
            // Builds the form. Its children render in the order of the AddParsedSubObject calls
            // below, not in the order of the numbered locals.
            System.Web.UI.HtmlControls.HtmlForm __ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = __ctrl;
            __ctrl.ID = "form1";
            Telerik.Web.UI.RadScriptManager __ctrl1;
            System.Web.UI.WebControls.Label __ctrl2;
            System.Web.UI.WebControls.TextBox __ctrl3;
            System.Web.UI.WebControls.Label __ctrl4;
            System.Web.UI.WebControls.TextBox __ctrl5;
            System.Web.UI.WebControls.LinkButton __ctrl6;
            System.Web.UI.WebControls.LinkButton __ctrl7;
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl8;
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl9;
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl10;
            System.Web.UI.WebControls.ValidationSummary __ctrl11;
            System.Web.UI.HtmlControls.HtmlImage __ctrl12;
            System.Web.UI.WebControls.Image __ctrl13;
            System.Web.UI.WebControls.Label __ctrl14;
            System.Web.UI.WebControls.Label __ctrl15;
            System.Web.UI.WebControls.Label __ctrl16;
            System.Web.UI.WebControls.TextBox __ctrl17;
            System.Web.UI.WebControls.Label __ctrl18;
            System.Web.UI.WebControls.TextBox __ctrl19;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            // The script manager comes first inside the form, ahead of any control that may need
            // its scripts.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n    "));
            __ctrl1 = this.__BuildControlRadScriptManager1();
            __parser.AddParsedSubObject(__ctrl1);
            // The resource slices run back to back: 550+439=989, 989+580=1569, 1569+703=2272. The
            // later slices continue the same way: 2272+524=2796, and 2796+264 ends at 3060.
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(550, 439, true));
            __ctrl12 = this.__BuildControlPasswordstateLogo();
            __parser.AddParsedSubObject(__ctrl12);
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(989, 580, true));
            __ctrl13 = this.__BuildControlImage2();
            __parser.AddParsedSubObject(__ctrl13);
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(1569, 703, true));
            __ctrl15 = this.__BuildControlLabel2();
            __parser.AddParsedSubObject(__ctrl15);
            // Inline literals close one table cell and open the next, placing each label and its
            // input in one row of a two-column table.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                            <td style=\"height: 28px;\">"));
            __ctrl16 = this.__BuildControlLicenseType();
            __parser.AddParsedSubObject(__ctrl16);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                        </tr>\r\n                        <tr>\r\n                            <td style=\"height: 28px; width: 125px;\">"));
            __ctrl2 = this.__BuildControlLabel5();
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<span class=\"requiredField\">*</span>\r\n                            </td>\r\n                            <td style=\"height: 28px;\">"));
            __ctrl3 = this.__BuildControlRegistrationName();
            __parser.AddParsedSubObject(__ctrl3);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                        </tr>\r\n                        <tr>\r\n                            <td style=\"height: 28px; width: 125px;\">"));
            __ctrl14 = this.__BuildControlLabel1();
            __parser.AddParsedSubObject(__ctrl14);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<span class=\"requiredField\">*</span>\r\n                            </td>\r\n                            <td style=\"height: 28px;\">\r\n                                "));
            __ctrl5 = this.__BuildControlNoLicenses();
            __parser.AddParsedSubObject(__ctrl5);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                        </tr>\r\n                        <tr>\r\n                            <td style=\"height: 28px; width: 125px;\">"));
            __ctrl18 = this.__BuildControlLabel4();
            __parser.AddParsedSubObject(__ctrl18);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<span class=\"requiredField\">*</span>\r\n                            </td>\r\n                            <td>"));
            __ctrl19 = this.__BuildControlSupportExpires();
            __parser.AddParsedSubObject(__ctrl19);
            // The slice after the expiry box starts at 2272, which is the end of the previous
            // slice (1569+703).
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(2272, 524, true));
            __ctrl4 = this.__BuildControlLabel3();
            __parser.AddParsedSubObject(__ctrl4);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("<span class=\"requiredField\">*</span>\r\n                            </td>\r\n                            <td>"));
            __ctrl17 = this.__BuildControlRegistrationKey();
            __parser.AddParsedSubObject(__ctrl17);
            // The slice from 2796 for 264 characters is the markup between the key box and the
            // Save button.
            __parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(2796, 264, true));
            __ctrl6 = this.__BuildControlSaveButton();
            __parser.AddParsedSubObject(__ctrl6);
            // Whitespace literal between Save and Cancel, so the two links render on one line with
            // a space between them.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                    "));
            __ctrl7 = this.__BuildControlCancelButton();
            __parser.AddParsedSubObject(__ctrl7);
            // Closes the nested tables. The validators that follow sit outside the visible table
            // because they render nothing inline.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                    </td></tr>\r\n                </table>\r\n                </td>\r\n            </tr>\r\n        </table>\r\n        "));
            __ctrl8 = this.__BuildControlRequiredFieldValidator1();
            __parser.AddParsedSubObject(__ctrl8);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        "));
            __ctrl9 = this.__BuildControlRequiredFieldValidator2();
            __parser.AddParsedSubObject(__ctrl9);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        "));
            __ctrl10 = this.__BuildControlRequiredFieldValidator3();
            __parser.AddParsedSubObject(__ctrl10);
            // Spacing markup before the summary control.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        &nbsp;<br />\r\n        &nbsp;<br />\r\n        "));
            __ctrl11 = this.__BuildControlValidationSummary1();
            __parser.AddParsedSubObject(__ctrl11);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n        &nbsp;\r\n                </div>\r\n            </div>\r\n        </div>\r\n    </div>\r\n"));
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControlTree(ASP.error_editcallicense_aspx __ctrl) {
            // Forces the page's view state to be encrypted whether or not any control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            // Culture is set up before any control is created, so culture-dependent formatting
            // applies to the whole tree.
            this.InitializeCulture();
            System.Web.UI.HtmlControls.HtmlHead __ctrl1;
            System.Web.UI.HtmlControls.HtmlForm __ctrl2;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            // Doctype and opening html tag are written as a literal ahead of the head control.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            __ctrl1 = this.__BuildControlHead1();
            __parser.AddParsedSubObject(__ctrl1);
            // Opens the body with the PageBackground class; the form goes inside it.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n<body class=\"PageBackground\">\r\n"));
            __ctrl2 = this.__BuildControlform1();
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("            \r\n</body>\r\n</html>\r\n"));
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void FrameworkInitialize() {
            // The base setup runs first. The string resource pointer is then set before
            // __BuildControlTree, because the resource-based literals read from it.
            base.FrameworkInitialize();
            this.SetStringResourcePointer(ASP.error_editcallicense_aspx.__stringResource, 0);
            this.__BuildControlTree(this);
            // Uses the shared list built in the constructor, so the path array is not rebuilt for
            // each request.
            this.AddWrappedFileDependencies(ASP.error_editcallicense_aspx.__fileDependencies);
            // Turns on request validation for this request, so submitted values are checked for
            // markup-like content when they are read.
            this.Request.ValidateInput();
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        public override int GetTypeHashCode() {
            // Fixed value that identifies this page type; the framework compares it against posted
            // view state. Changing it makes view state from pages already rendered fail to match.
            return 1922152599;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            // Adds nothing to the base request pipeline, which calls FrameworkInitialize and the
            // page life cycle.
            base.ProcessRequest(context);
        }
    }
}
namespace __ASP {
    /// <summary>
    /// Static factory for the page. The private constructor means it is used only through
    /// Create_ASP_error_editcallicense_aspx.
    /// </summary>
    internal class FastObjectFactory_app_web_editcallicense_aspx_d741960f {
        
        // Constructors
        private FastObjectFactory_app_web_editcallicense_aspx_d741960f() {
        }
        
        // Methods
        public static object Create_ASP_error_editcallicense_aspx() {
            // Each call returns a new page instance typed as object. Only the first instance ever
            // created runs the static resource loading in the constructor.
            object o = new ASP.error_editcallicense_aspx();
            return o;
        }
    }
}
