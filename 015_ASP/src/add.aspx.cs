/*
 * Builds, piece by piece, the server controls for a form that defines custom fields 4 and 5. Each
 * builder creates one control, applies the page's stylesheet skin, sets its ID and attributes,
 * stores it in a page field where one exists, and returns it to its caller. Item-list helpers fill
 * a combo box's Items collection in place, and container builders call their child builders and
 * interleave literal markup, so children render in call order. Settings blocks and some inputs
 * start with display: none, and the combos name browser-side functions (showField4Settings,
 * showField5Settings, showTextbox, hideTextbox) that react to user input.
 */
namespace ASP {
    using System.Web;
    using System.Web.SessionState;
    using System.Web.Security;
    using System.Web.Profile;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;
    using Telerik.Web.UI;
    public partial class passwords_templates_add_aspx : global::passwords_templates_add {
        /// <summary>
        /// Creates the field 4 "encrypt" check box and assigns it to GenericField4EncryptCheckBox,
        /// so other page code can reach it through that field instead of searching the control
        /// tree; the caller adds the returned control to its parent.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.CheckBox __BuildControlGenericField4EncryptCheckBox() {
            // Both locals end up holding the same instance: __ctrl1 is the one configured, and
            // __ctrl only carries it to the return statement.
            System.Web.UI.WebControls.CheckBox __ctrl;
            System.Web.UI.WebControls.CheckBox __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.CheckBox();
            this.GenericField4EncryptCheckBox = __ctrl1;
            // The stylesheet skin is applied before ID and Text are set, so any value assigned
            // below overrides what the theme supplies for the same property.
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenericField4EncryptCheckBox";
            // An empty Text renders the check box with no caption of its own, so any caption has
            // to come from surrounding markup.
            __ctrl1.Text = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// First field-type item for field 4, with text "Text Field" and value "1"; the ToolTip is
        /// the hover text for the entry.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control306() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Text Field";
            // Value is the string reported as the combo's selected value. The seven type items
            // carry "1" to "7" in the order they are added, so value "3" is the third entry,
            // "Password".
            __ctrl1.Value = "1";
            __ctrl1.ToolTip = "A basic single line text box custom field to allow simple text input";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field-type item with value "2" for the multiline text option; it is built the same way
        /// as the value "1" item.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control307() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Free Text Field (unlimited text)";
            __ctrl1.Value = "2";
            __ctrl1.ToolTip = "A multiline text area custom field to allow input of longer text strings";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field-type item with value "3", described in its tooltip as a masked password field.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control308() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Password";
            __ctrl1.Value = "3";
            __ctrl1.ToolTip = "A masked password field";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field-type item with value "4" for a single-select list; its options come from the
        /// comma-separated text in SelectField4Values.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control309() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Select List";
            __ctrl1.Value = "4";
            __ctrl1.ToolTip = "A single select list with a configurable list of options";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field-type item with value "5" for radio buttons; its options come from
        /// RadioField4Values.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control310() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Radio Buttons";
            __ctrl1.Value = "5";
            __ctrl1.ToolTip = "A list of radio buttons";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field-type item with value "6" for a date field with a calendar popup.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control311() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Date Picker";
            __ctrl1.Value = "6";
            __ctrl1.ToolTip = "A date field with a popup date calendar for choosing the date";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field-type item with value "7", the last entry in the field 4 type list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control312() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "URL Field";
            __ctrl1.Value = "7";
            __ctrl1.ToolTip = "A URL field which can be clicked on to open a web site";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends the seven field 4 type items to the collection passed in, in value order "1" to
        /// "7". The order of the Add calls is the order of the entries in the drop-down. Nothing
        /// here clears the collection first, so the items go after any entries it already holds.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control305(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control306();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control307();
            __ctrl.Add(__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl3 = this.__BuildControl__control308();
            __ctrl.Add(__ctrl3);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl4 = this.__BuildControl__control309();
            __ctrl.Add(__ctrl4);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl5 = this.__BuildControl__control310();
            __ctrl.Add(__ctrl5);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl6 = this.__BuildControl__control311();
            __ctrl.Add(__ctrl6);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl7 = this.__BuildControl__control312();
            __ctrl.Add(__ctrl7);
        }
        
        /// <summary>
        /// Creates the field 4 type combo box and assigns it to GenField4FieldType. Properties are
        /// set first and its item list is filled last.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField4FieldType() {
            Telerik.Web.UI.RadComboBox __ctrl;
            Telerik.Web.UI.RadComboBox __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBox();
            this.GenField4FieldType = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenField4FieldType";
            // The "Metro" skin is set after ApplyStyleSheetSkin, so it takes precedence over any
            // skin the stylesheet theme supplies.
            __ctrl1.Skin = "Metro";
            // With CausesValidation false, a postback started by this combo does not run the
            // page's validators.
            __ctrl1.CausesValidation = false;
            Telerik.Web.UI.RadComboBox __ctrl2 = __ctrl1;
            // The combo is 320 pixels wide and its drop-down is capped at 220 pixels tall. The
            // policy and generator combos use the same pair. __ctrl2 and __ctrl4 are aliases of
            // __ctrl1, not separate controls.
            System.Web.UI.WebControls.Unit __ctrl3 = new System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl2.Width = __ctrl3;
            Telerik.Web.UI.RadComboBox __ctrl4 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl5 = new System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl4.MaxHeight = __ctrl5;
            // Only the name showField4Settings is sent to the browser, and the combo calls that
            // function when its selection changes. A function with this exact name must therefore
            // exist in the page's script, or changing the type does nothing on the client.
            __ctrl1.OnClientSelectedIndexChanged = "showField4Settings";
            // The helper fills the combo's own Items collection in place; it returns nothing.
            this.__BuildControl__control305(__ctrl1.Items);
            __ctrl = __ctrl1;
            return __ctrl;
        }

        /// <summary>
        /// Default entry for the field 4 password strength policy combo; the helper below adds it
        /// ahead of the separator.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control314() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Use Policy assigned to Password List";
            // The Value is deliberately set to an empty string here, unlike the numeric values of
            // the field-type items.
            __ctrl1.Value = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Divider entry: IsSeparator marks it as a separator rather than a normal choice. The
        /// BaseColor CSS class and an inline height of 10px with !important give it its look.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control315() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "";
            __ctrl1.IsSeparator = true;
            __ctrl1.CssClass = "BaseColor";
            __ctrl1.Attributes["style"] = "height: 10px !important;";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the default policy entry and then the separator. This leaves the separator as the
        /// last entry this code adds, below the default.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control313(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control314();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control315();
            __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Creates the field 4 password strength policy combo and assigns it to
        /// GenField4PasswordStrengthPolicy. It is sized like the type combo.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField4PasswordStrengthPolicy() {
            Telerik.Web.UI.RadComboBox __ctrl;
            Telerik.Web.UI.RadComboBox __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBox();
            this.GenField4PasswordStrengthPolicy = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenField4PasswordStrengthPolicy";
            __ctrl1.Skin = "Metro";
            Telerik.Web.UI.RadComboBox __ctrl2 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl3 = new System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl2.Width = __ctrl3;
            __ctrl1.CausesValidation = false;
            Telerik.Web.UI.RadComboBox __ctrl4 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl5 = new System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl4.MaxHeight = __ctrl5;
            // The inline style hides this combo on first render and adds 5px of top padding. Even
            // when its PasswordField4Settings container is made visible, this combo stays hidden
            // until its own display style changes.
            __ctrl1.Attributes["style"] = "padding-top: 5px; display: none;";
            // The policy items are filled after the inline style is set; the two steps do not
            // depend on each other.
            this.__BuildControl__control313(__ctrl1.Items);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Default entry for the field 4 password generator combo, with an empty Value just like
        /// the policy default.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control317() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Use Generator assigned to Password List";
            __ctrl1.Value = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Separator for the generator combo, styled the same way as the policy separator.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control318() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "";
            __ctrl1.IsSeparator = true;
            __ctrl1.CssClass = "BaseColor";
            __ctrl1.Attributes["style"] = "height: 10px !important;";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the generator default entry and then its separator, in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control316(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control317();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control318();
            __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Creates the field 4 password generator combo and assigns it to
        /// GenField4PasswordGenerator. Unlike the policy combo it has no display: none of its own,
        /// so it shows whenever its container div is visible.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField4PasswordGenerator() {
            Telerik.Web.UI.RadComboBox __ctrl;
            Telerik.Web.UI.RadComboBox __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBox();
            this.GenField4PasswordGenerator = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenField4PasswordGenerator";
            __ctrl1.Skin = "Metro";
            Telerik.Web.UI.RadComboBox __ctrl2 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl3 = new System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl2.Width = __ctrl3;
            __ctrl1.CausesValidation = false;
            Telerik.Web.UI.RadComboBox __ctrl4 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl5 = new System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl4.MaxHeight = __ctrl5;
            this.__BuildControl__control316(__ctrl1.Items);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Builds the PasswordField4Settings block: a hidden div holding a prompt, the policy
        /// combo, a line break and then the generator combo. Both combos are built inside this
        /// method, so they exist only as children of this div.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlPasswordField4Settings() {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            // An HtmlGenericControl("div") renders as a plain div element whose ID and attributes
            // can still be set from the server.
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.PasswordField4Settings = __ctrl1;
            __ctrl1.ID = "PasswordField4Settings";
            // display: none hides the whole block, including both combos, on first render.
            __ctrl1.Attributes["style"] = "display: none;";
            // The cast exposes AddParsedSubObject, which appends each literal or control to the
            // div's children in call order.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            // Literal controls carry the prompt text and whitespace between the server controls
            // exactly as given.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                        Select Password Generator options.\r\n                                                    "));
            Telerik.Web.UI.RadComboBox __ctrl2;
            __ctrl2 = this.__BuildControlGenField4PasswordStrengthPolicy();
            __parser.AddParsedSubObject(__ctrl2);
            // This literal holds the br element, so the generator combo renders on the line below
            // the policy combo.
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    <br />\r\n                                                    "));
            Telerik.Web.UI.RadComboBox __ctrl3;
            __ctrl3 = this.__BuildControlGenField4PasswordGenerator();
            __parser.AddParsedSubObject(__ctrl3);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    "));
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the text box for field 4 select-list options and assigns it to
        /// SelectField4Values. It is 316 pixels wide, 4 fewer than the combos.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlSelectField4Values() {
            System.Web.UI.WebControls.TextBox __ctrl;
            System.Web.UI.WebControls.TextBox __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.TextBox();
            this.SelectField4Values = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "SelectField4Values";
            System.Web.UI.WebControls.TextBox __ctrl2 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl3 = new System.Web.UI.WebControls.Unit(316, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl2.Width = __ctrl3;
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Builds the SelectField4Settings div, hidden at first, with a prompt asking for
        /// comma-separated values followed by the SelectField4Values text box. The text box is
        /// single-line, so the whole list arrives as one string, for example "Red,Green,Blue".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlSelectField4Settings() {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.SelectField4Settings = __ctrl1;
            __ctrl1.ID = "SelectField4Settings";
            __ctrl1.Attributes["style"] = "display: none;";
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                        Enter your List values below, separated by commas.<br />\r\n                                                        "));
            System.Web.UI.WebControls.TextBox __ctrl2;
            __ctrl2 = this.__BuildControlSelectField4Values();
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    "));
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the text box for field 4 radio-button options and assigns it to
        /// RadioField4Values, with the same 316-pixel width as the select-list box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlRadioField4Values() {
            System.Web.UI.WebControls.TextBox __ctrl;
            System.Web.UI.WebControls.TextBox __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.TextBox();
            this.RadioField4Values = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "RadioField4Values";
            System.Web.UI.WebControls.TextBox __ctrl2 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl3 = new System.Web.UI.WebControls.Unit(316, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl2.Width = __ctrl3;
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Builds the RadioField4Settings div, hidden at first, with a comma-separated prompt
        /// followed by the RadioField4Values text box. It has the same structure as the select-list
        /// block.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlRadioField4Settings() {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.RadioField4Settings = __ctrl1;
            __ctrl1.ID = "RadioField4Settings";
            __ctrl1.Attributes["style"] = "display: none;";
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                        Enter your Radio values below, separated by commas.<br />\r\n                                                        "));
            System.Web.UI.WebControls.TextBox __ctrl2;
            __ctrl2 = this.__BuildControlRadioField4Values();
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    "));
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the field 5 check box and assigns it to GenericField5CheckBox; it has no caption
        /// text.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.CheckBox __BuildControlGenericField5CheckBox() {
            System.Web.UI.WebControls.CheckBox __ctrl;
            System.Web.UI.WebControls.CheckBox __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.CheckBox();
            this.GenericField5CheckBox = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenericField5CheckBox";
            __ctrl1.Text = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the field 5 caption label with the default text "Generic Field 5" and assigns it
        /// to GenericField5Label. It pairs with GenericField5Textbox to form a click-to-edit
        /// caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlGenericField5Label() {
            System.Web.UI.WebControls.Label __ctrl;
            System.Web.UI.WebControls.Label __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.Label();
            this.GenericField5Label = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenericField5Label";
            __ctrl1.Text = "Generic Field 5";
            __ctrl1.CssClass = "GenField";
            // On click, the label passes its rendered client id to showTextbox. That id can differ
            // from the server ID "GenericField5Label" when a naming container prefixes it.
            __ctrl1.Attributes["onclick"] = "showTextbox(this.id);";
            __ctrl1.Attributes["style"] = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the caption editor for field 5 and assigns it to GenericField5Textbox. It starts
        /// hidden and with the same text as the label, so both read "Generic Field 5" until edited.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlGenericField5Textbox() {
            System.Web.UI.WebControls.TextBox __ctrl;
            System.Web.UI.WebControls.TextBox __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.TextBox();
            this.GenericField5Textbox = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenericField5Textbox";
            __ctrl1.Text = "Generic Field 5";
            __ctrl1.Attributes["style"] = "display: none;";
            // Losing focus calls hideTextbox with the box's own client id, the same way the Enter
            // key handler below does.
            __ctrl1.Attributes["onblur"] = "hideTextbox(this.id);";
            // Key code 13 is Enter. Returning false cancels the key's default action, so pressing
            // Enter in this box calls hideTextbox instead of submitting the form.
            __ctrl1.Attributes["onkeydown"] = "if (event.keyCode == 13) { hideTextbox(this.id); return false; }";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the field 5 "required" check box and assigns it to
        /// GenericField5RequiredCheckBox.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.CheckBox __BuildControlGenericField5RequiredCheckBox() {
            System.Web.UI.WebControls.CheckBox __ctrl;
            System.Web.UI.WebControls.CheckBox __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.CheckBox();
            this.GenericField5RequiredCheckBox = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenericField5RequiredCheckBox";
            __ctrl1.Text = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the field 5 "encrypt" check box and assigns it to GenericField5EncryptCheckBox,
        /// built the same way as its field 4 counterpart.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.CheckBox __BuildControlGenericField5EncryptCheckBox() {
            System.Web.UI.WebControls.CheckBox __ctrl;
            System.Web.UI.WebControls.CheckBox __ctrl1;
            __ctrl1 = new System.Web.UI.WebControls.CheckBox();
            this.GenericField5EncryptCheckBox = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenericField5EncryptCheckBox";
            __ctrl1.Text = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// First field-type item for field 5, text "Text Field" and value "1". It matches the field
        /// 4 item, but it is a separate instance because an item belongs to one combo's collection.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control320() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Text Field";
            __ctrl1.Value = "1";
            __ctrl1.ToolTip = "A basic single line text box custom field to allow simple text input";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field 5 type item with value "2" for the multiline text option.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control321() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Free Text Field (unlimited text)";
            __ctrl1.Value = "2";
            __ctrl1.ToolTip = "A multiline text area custom field to allow input of longer text strings";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field 5 type item with value "3" for the masked password option.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control322() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Password";
            __ctrl1.Value = "3";
            __ctrl1.ToolTip = "A masked password field";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field 5 type item with value "4" for the single-select list option.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control323() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Select List";
            __ctrl1.Value = "4";
            __ctrl1.ToolTip = "A single select list with a configurable list of options";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field 5 type item with value "5" for the radio-button option.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control324() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Radio Buttons";
            __ctrl1.Value = "5";
            __ctrl1.ToolTip = "A list of radio buttons";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field 5 type item with value "6" for the date picker option.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control325() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Date Picker";
            __ctrl1.Value = "6";
            __ctrl1.ToolTip = "A date field with a popup date calendar for choosing the date";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Field 5 type item with value "7", the last entry in the field 5 type list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control326() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "URL Field";
            __ctrl1.Value = "7";
            __ctrl1.ToolTip = "A URL field which can be clicked on to open a web site";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends the seven field 5 type items in value order "1" to "7", the same order as the
        /// field 4 list. Any change to the type list has to be made in both helpers to keep the two
        /// fields in step.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control319(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control320();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control321();
            __ctrl.Add(__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl3 = this.__BuildControl__control322();
            __ctrl.Add(__ctrl3);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl4 = this.__BuildControl__control323();
            __ctrl.Add(__ctrl4);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl5 = this.__BuildControl__control324();
            __ctrl.Add(__ctrl5);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl6 = this.__BuildControl__control325();
            __ctrl.Add(__ctrl6);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl7 = this.__BuildControl__control326();
            __ctrl.Add(__ctrl7);
        }
        
        /// <summary>
        /// Creates the field 5 type combo and assigns it to GenField5FieldType. Its size, skin and
        /// validation setting match the field 4 type combo.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField5FieldType() {
            Telerik.Web.UI.RadComboBox __ctrl;
            Telerik.Web.UI.RadComboBox __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBox();
            this.GenField5FieldType = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenField5FieldType";
            __ctrl1.Skin = "Metro";
            __ctrl1.CausesValidation = false;
            Telerik.Web.UI.RadComboBox __ctrl2 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl3 = new System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl2.Width = __ctrl3;
            Telerik.Web.UI.RadComboBox __ctrl4 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl5 = new System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl4.MaxHeight = __ctrl5;
            // On a selection change the browser calls showField5Settings, not showField4Settings,
            // so each field's combo drives its own settings handler.
            __ctrl1.OnClientSelectedIndexChanged = "showField5Settings";
            this.__BuildControl__control319(__ctrl1.Items);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Default entry for the field 5 password strength policy combo.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control328() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Use Policy assigned to Password List";
            __ctrl1.Value = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Separator for the field 5 policy combo, styled like the field 4 separators.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control329() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "";
            __ctrl1.IsSeparator = true;
            __ctrl1.CssClass = "BaseColor";
            __ctrl1.Attributes["style"] = "height: 10px !important;";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the field 5 policy default entry and then its separator, in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control327(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control328();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control329();
            __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Creates the field 5 password strength policy combo and assigns it to
        /// GenField5PasswordStrengthPolicy. Like its field 4 counterpart, it starts hidden by its
        /// own inline style.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField5PasswordStrengthPolicy() {
            Telerik.Web.UI.RadComboBox __ctrl;
            Telerik.Web.UI.RadComboBox __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBox();
            this.GenField5PasswordStrengthPolicy = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "GenField5PasswordStrengthPolicy";
            __ctrl1.Skin = "Metro";
            Telerik.Web.UI.RadComboBox __ctrl2 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl3 = new System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl2.Width = __ctrl3;
            __ctrl1.CausesValidation = false;
            Telerik.Web.UI.RadComboBox __ctrl4 = __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl5 = new System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl4.MaxHeight = __ctrl5;
            __ctrl1.Attributes["style"] = "padding-top: 5px; display: none;";
            this.__BuildControl__control327(__ctrl1.Items);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Default entry for a field 5 password generator list, with an empty Value like the other
        /// defaults.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control331() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "Use Generator assigned to Password List";
            __ctrl1.Value = "";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Separator for the field 5 generator list, styled the same way as the other separators.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control332() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.Text = "";
            __ctrl1.IsSeparator = true;
            __ctrl1.CssClass = "BaseColor";
            __ctrl1.Attributes["style"] = "height: 10px !important;";
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the field 5 generator default entry and then its separator to the collection it is
        /// given. The caller decides which combo's Items receives them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control330(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control331();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control332();
            __ctrl.Add(__ctrl2);
        }
    }
}
