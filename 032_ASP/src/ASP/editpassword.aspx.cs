#pragma warning disable 1591

namespace ASP {
    
    
    /// <summary>
    /// passwords_shared_editpassword_aspx
    /// </summary>
    public partial class passwords_shared_editpassword_aspx : global::passwords_Shared_editpassword {
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control221() {
            // Builds one minute option for the check-in minute list. Text and Value are the same
            // string, so reading the selected value on postback gives "35", exactly what the user
            // saw.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            // The skin is applied before Text and Value are set, so a stylesheet-theme skin can
            // only supply defaults and the explicit values below override it.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "35";
            @__ctrl.Value = "35";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control222() {
            // Builds the "40" minute option. It follows the same pattern, with the label and the
            // submitted value identical.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "40";
            @__ctrl.Value = "40";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control223() {
            // Builds the "45" minute option. It is the middle of the five-minute steps built in
            // this group of item builders.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "45";
            @__ctrl.Value = "45";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control224() {
            // Builds the "50" minute option. Because it is created fresh on each call, a list
            // filled twice would get separate item objects, not shared ones.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "50";
            @__ctrl.Value = "50";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control225() {
            // Builds the "55" minute option, the largest value built here; there is no "60" item,
            // so minutes stay below a full hour.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "55";
            @__ctrl.Value = "55";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control213(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {

            // Fills the collection it is given, which is CheckInMin.Items, with twelve items. The
            // order of the Add calls is the order in the drop-down, so reordering these blocks
            // reorders the list the user sees.
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control214();
            __ctrl.Add(@__ctrl1);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl2;
            @__ctrl2 = this.__BuildControl__control215();
            __ctrl.Add(@__ctrl2);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl3;
            @__ctrl3 = this.__BuildControl__control216();
            __ctrl.Add(@__ctrl3);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl4;
            @__ctrl4 = this.__BuildControl__control217();
            __ctrl.Add(@__ctrl4);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl5;
            @__ctrl5 = this.__BuildControl__control218();
            __ctrl.Add(@__ctrl5);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl6;
            @__ctrl6 = this.__BuildControl__control219();
            __ctrl.Add(@__ctrl6);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl7;
            @__ctrl7 = this.__BuildControl__control220();
            __ctrl.Add(@__ctrl7);

            // From this item on the values are 35, 40, 45, 50 and 55, each five more than the one
            // before, built by the builders above.
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl8;
            @__ctrl8 = this.__BuildControl__control221();
            __ctrl.Add(@__ctrl8);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl9;
            @__ctrl9 = this.__BuildControl__control222();
            __ctrl.Add(@__ctrl9);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl10;
            @__ctrl10 = this.__BuildControl__control223();
            __ctrl.Add(@__ctrl10);

            global::Telerik.Web.UI.RadComboBoxItem @__ctrl11;
            @__ctrl11 = this.__BuildControl__control224();
            __ctrl.Add(@__ctrl11);

            // This is the last of the twelve items. To add a minute option you need a new item
            // builder and a new Add call placed where it should appear in the list.
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl12;
            @__ctrl12 = this.__BuildControl__control225();
            __ctrl.Add(@__ctrl12);
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlCheckInMin() {
            // Creates the minute picker for the check-in time. SecurityPage places it right after
            // the hour picker and the "Hour(s)" text.
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            // The page member is set before anything else, so page code can read
            // CheckInMin.SelectedValue during later events.
            this.CheckInMin = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CheckInMin";
            @__ctrl.Skin = "Metro";
            // The input box is only 45 pixels wide, but the drop-down opens at 280 pixels, which
            // leaves room for the layout that the CSS class below applies to the items.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(45D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.DropDownWidth = new System.Web.UI.WebControls.Unit(280D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.DropDownCssClass = "multipleRowsColumns";
            // Items are added after the width and CSS settings. The collection passed in is this
            // combo's own Items, so the twelve options belong to CheckInMin.
            this.__BuildControl__control213(@__ctrl.Items);
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlAllowExport() {
            // Creates the export checkbox shown in the security table next to the text "Allow this
            // Password to be Exported".
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.AllowExport = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AllowExport";
            // Checked = true is the state on first render only. On postback the checkbox loads the
            // posted state, so an unticked box stays unticked.
            @__ctrl.Checked = true;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.Image __BuildControlImage5() {
            // Creates the info icon that SecurityTabAdminAlert places in front of its message.
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.Image5 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image5";
            // The "~" path is resolved against the application root when the page renders, so the
            // icon works from pages in subfolders.
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            // AbsBottom lines the 16-pixel icon up with the bottom of the text line, so it sits
            // level with the message text.
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlSecurityTabAdminAlert() {
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            // The alert is a plain div with server-side ID "SecurityTabAdminAlert". Because it is
            // an HtmlGenericControl, the style attribute is written out as given.
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.SecurityTabAdminAlert = @__ctrl;
            @__ctrl.ID = "SecurityTabAdminAlert";
            // With Visible false, neither the div nor its image or text is rendered until page
            // code sets Visible to true for users who are not list administrators.
            @__ctrl.Visible = false;
            @__ctrl.Attributes["style"] = "padding-left: 20px; float: left;";

            // The icon is built before the div takes any children, then added between the two text
            // pieces below.
            global::System.Web.UI.WebControls.Image @__ctrl1;
            @__ctrl1 = this.__BuildControlImage5();

            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The children are added in render order: a line break, then the icon, then the
            // message and two more breaks. Swapping the calls would move the icon after the text.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                         <br />\r\n                        "));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                        &nbsp;Only Administrators of this Password List are able to change these settings.\r\n                         <br /><br />\r\n                    "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadPageView __BuildControlSecurityPage() {
            // Builds the security tab page. It holds the check-out and check-in settings, the
            // export option and the admin-only alert, all inside a table and fieldset whose markup
            // comes from the text pieces added below.
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            this.SecurityPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SecurityPage";
            // The absolute position, white background and z-index of 100 let this page view sit on
            // top of other content with an opaque background.
            @__ctrl.Attributes["style"] = "position: absolute; background-color: White; z-index: 100;";

            // All six child controls are created and stored in their page members before any of
            // them is attached. Attaching happens only in the AddParsedSubObject sequence that
            // follows.
            global::System.Web.UI.WebControls.CheckBox @__ctrl1;
            @__ctrl1 = this.__BuildControlRequiresCheckOut();

            global::System.Web.UI.WebControls.CheckBox @__ctrl2;
            @__ctrl2 = this.__BuildControlChangeOnCheckin();

            global::Telerik.Web.UI.RadComboBox @__ctrl3;
            @__ctrl3 = this.__BuildControlCheckInHour();

            global::Telerik.Web.UI.RadComboBox @__ctrl4;
            @__ctrl4 = this.__BuildControlCheckInMin();

            global::System.Web.UI.WebControls.CheckBox @__ctrl5;
            @__ctrl5 = this.__BuildControlAllowExport();

            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl6;
            @__ctrl6 = this.__BuildControlSecurityTabAdminAlert();

            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // CreateResourceBasedLiteralControl takes an offset and a length into the page's
            // string resource instead of an inline string. This piece covers 522 characters
            // starting at 41715, and 41715 + 522 = 42237, which is where the next piece starts.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(41715, 522, true));
            @__parser.AddParsedSubObject(@__ctrl1);
            // This text closes the check-out row and opens the "Change Password On Check In" row,
            // so ChangeOnCheckin ends up in that row's third cell.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("</td>\r\n                         </tr>\r\n                         <tr>\r\n                             <td>Change Password On Check In</td>\r\n                             <td>&nbsp;&nbsp;</td>\r\n                             <td>"));
            @__parser.AddParsedSubObject(@__ctrl2);
            // This piece starts at 42237 and runs for 310 characters, ending at 42547, where the
            // piece after the two combos begins.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(42237, 310, true));
            @__parser.AddParsedSubObject(@__ctrl3);
            // The "Hour(s)" text sits between CheckInHour and CheckInMin, so the two pickers read
            // as hours followed by minutes.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                    &nbsp;Hour(s)&nbsp;\r\n                                            "));
            @__parser.AddParsedSubObject(@__ctrl4);
            // This piece starts at 42547 and runs for 401 characters, ending at 42948.
            // ADActionsTab starts its own first piece at that same offset.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(42547, 401, true));
            @__parser.AddParsedSubObject(@__ctrl5);
            // This text closes the table and its div right after the export checkbox. Anything
            // added after it falls outside the settings table.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(" Allow this Password to be Exported</td>\r\n                         </tr>\r\n                     </table>\r\n                    </div>\r\n                     "));
            // The alert div comes after the table but before the fieldset closes, so when it is
            // made visible it shows inside the fieldset, under the settings.
            @__parser.AddParsedSubObject(@__ctrl6);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                </fieldset>\r\n\r\n                 \r\n            </div>\r\n        "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlUnlockAccountCheckbox() {
            // Creates the "Unlock this account if locked" checkbox. It starts unticked, so no
            // unlock is requested unless the user ticks it.
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.UnlockAccountCheckbox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "UnlockAccountCheckbox";
            @__ctrl.Checked = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlChangePasswordFirstLoginCheckbox() {
            // Creates the "User must change password at next logon" checkbox. It starts unticked.
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.ChangePasswordFirstLoginCheckbox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ChangePasswordFirstLoginCheckbox";
            @__ctrl.Checked = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlDisableAccountCheckbox() {
            // Creates the "Disable this account" checkbox. It starts unticked. It is a separate
            // control from the enable checkbox, so nothing in this builder stops both from being
            // ticked at once.
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.DisableAccountCheckbox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "DisableAccountCheckbox";
            @__ctrl.Checked = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlEnableAccountCheckbox() {
            // Creates the "Enable this account" checkbox. It starts unticked and is the last of
            // the four account actions.
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.EnableAccountCheckbox = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "EnableAccountCheckbox";
            @__ctrl.Checked = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadPageView __BuildControlADActionsTab() {
            // Builds the account-actions tab page. It uses the same absolute, white, z-index 100
            // style as SecurityPage so the two pages stack in the same place.
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            this.ADActionsTab = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ADActionsTab";
            @__ctrl.Attributes["style"] = "position: absolute; background-color: White; z-index: 100;";

            // The four checkboxes are built in the order they appear on the page, and the Add
            // sequence below keeps that order.
            global::System.Web.UI.WebControls.CheckBox @__ctrl1;
            @__ctrl1 = this.__BuildControlUnlockAccountCheckbox();

            global::System.Web.UI.WebControls.CheckBox @__ctrl2;
            @__ctrl2 = this.__BuildControlChangePasswordFirstLoginCheckbox();

            global::System.Web.UI.WebControls.CheckBox @__ctrl3;
            @__ctrl3 = this.__BuildControlDisableAccountCheckbox();

            global::System.Web.UI.WebControls.CheckBox @__ctrl4;
            @__ctrl4 = this.__BuildControlEnableAccountCheckbox();

            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The opening markup comes from 408 characters of the string resource starting at
            // 42948, right where the last SecurityPage piece ends.
            @__parser.AddParsedSubObject(this.CreateResourceBasedLiteralControl(42948, 408, true));
            @__parser.AddParsedSubObject(@__ctrl1);
            // Each checkbox is followed by its label text and a line break, so each action takes
            // its own line.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(" Unlock this account if locked<br />\r\n                    "));
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(" User must change password at next logon<br />\r\n                    "));
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(" Disable this account<br />\r\n                    "));
            @__parser.AddParsedSubObject(@__ctrl4);
            // The last text closes the tab's div after the enable checkbox.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(" Enable this account<br />\r\n            </div>\r\n        "));
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.Label __BuildControlLabel4() {
            // Creates the caption label "Password Reset Script" for the Scripts picker.
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            this.Label4 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label4";
            @__ctrl.Text = "Password Reset Script";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control227() {
            // Builds the placeholder entry at the top of the script list. Its value "0" stands for
            // "no script selected", and italic text sets it apart from real entries.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "-- Select Password Reset Script --";
            @__ctrl.Font.Italic = true;
            @__ctrl.Value = "0";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control226(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {

            // Scripts gets just this one item here; any other entries would have to come from data
            // binding through DataTextField.
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control227();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlScripts() {
            // Builds the reset-script picker, a 415-pixel combo box whose drop-down is just as
            // wide and at most 300 pixels tall before it scrolls.
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            this.Scripts = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Scripts";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(415D, System.Web.UI.WebControls.UnitType.Pixel);
            // AutoPostBack sends the page back to the server as soon as a script is chosen.
            // CausesValidation false means that postback does not run the page's validators, so a
            // half-filled form does not block it.
            @__ctrl.AutoPostBack = true;
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CausesValidation = false;
            @__ctrl.DropDownWidth = new System.Web.UI.WebControls.Unit(415D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.NoWrap = true;
            // The Contains filter matches typed text anywhere in an item's text, and
            // AllowCustomText false means only listed items can be chosen.
            @__ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains;
            // MarkFirstMatch stays off so typing filters the list without auto-selecting the first
            // matching item.
            @__ctrl.AllowCustomText = false;
            @__ctrl.MarkFirstMatch = false;
            // When the combo is data-bound, each item's text is taken from the "Description" field
            // of the bound records.
            @__ctrl.DataTextField = "Description";
            // The placeholder item is added after all properties are set, so it is in the list
            // before any data binding.
            this.__BuildControl__control226(@__ctrl.Items);
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.Label __BuildControlLabel15() {
            // Creates the caption label "Privileged Account" for the PrivilegedAccounts picker.
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            this.Label15 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label15";
            @__ctrl.Text = "Privileged Account";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlPrivilegedAccounts() {
            // Builds the privileged-account picker with the same 415/300-pixel sizing as Scripts.
            // No items are added here, and it has no AutoPostBack, so a selection is only read on
            // the next postback.
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            this.PrivilegedAccounts = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PrivilegedAccounts";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(415D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.DropDownWidth = new System.Web.UI.WebControls.Unit(415D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.NoWrap = true;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.Image __BuildControlAlertImage() {
            // Creates a second info icon with the same image and alignment as Image5, stored in
            // its own member so page code can show or hide it separately.
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.AlertImage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AlertImage";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlEnablePasswordResetSchedule() {
            // Creates the checkbox that turns on the reset schedule.
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.EnablePasswordResetSchedule = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "EnablePasswordResetSchedule";
            // AutoPostBack false means ticking it does not post the page; its state is only sent
            // with the next postback.
            @__ctrl.AutoPostBack = false;
            // The style attribute floats the checkbox left, so the text after it can sit on the
            // same line.
            @__ctrl.Attributes["Style"] = "float: left;";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control229() {
            // Builds "00", the first of the two-digit hour items that these builders create, from
            // "00" up to "23".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "00";
            @__ctrl.Value = "00";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control230() {
            // Builds hour "01". The leading zero is part of both Text and Value, so page code that
            // parses the value as a number gets 1.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "01";
            @__ctrl.Value = "01";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control231() {
            // Builds hour "02"; like every hour item here, its label and value are the same
            // string.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "02";
            @__ctrl.Value = "02";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control232() {
            // Builds hour "03".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "03";
            @__ctrl.Value = "03";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control233() {
            // Builds hour "04".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "04";
            @__ctrl.Value = "04";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control234() {
            // Builds hour "05".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "05";
            @__ctrl.Value = "05";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control235() {
            // Builds hour "06".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "06";
            @__ctrl.Value = "06";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control236() {
            // Builds hour "07".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "07";
            @__ctrl.Value = "07";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control237() {
            // Builds hour "08". Parsed with int.Parse it gives 8; the leading zero only affects
            // how it looks.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "08";
            @__ctrl.Value = "08";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control238() {
            // Builds hour "09", the last single-digit hour, written with a leading zero so all
            // labels are two characters wide.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "09";
            @__ctrl.Value = "09";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control239() {
            // Builds hour "10", the first hour written without a leading zero.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "10";
            @__ctrl.Value = "10";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control240() {
            // Builds hour "11".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "11";
            @__ctrl.Value = "11";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control241() {
            // Builds hour "12". The values run on to "23" with no AM/PM part, so they are 24-hour
            // clock values.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "12";
            @__ctrl.Value = "12";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control242() {
            // Builds hour "13".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "13";
            @__ctrl.Value = "13";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control243() {
            // Builds hour "14".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "14";
            @__ctrl.Value = "14";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control244() {
            // Builds hour "15".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "15";
            @__ctrl.Value = "15";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control245() {
            // Builds hour "16".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "16";
            @__ctrl.Value = "16";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control246() {
            // Builds hour "17".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "17";
            @__ctrl.Value = "17";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control247() {
            // Builds hour "18".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "18";
            @__ctrl.Value = "18";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control248() {
            // Builds hour "19".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "19";
            @__ctrl.Value = "19";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control249() {
            // Builds hour "20".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "20";
            @__ctrl.Value = "20";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control250() {
            // Builds hour "21".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "21";
            @__ctrl.Value = "21";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control251() {
            // Builds hour "22".
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "22";
            @__ctrl.Value = "22";
            return @__ctrl;
        }
        
        /// <summary>
        /// Auto-generated method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control252() {
            // Builds hour "23", the last hour item. With "00" through "23" there are 24 values,
            // one for each hour of the day.
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "23";
            @__ctrl.Value = "23";
            return @__ctrl;
        }
    }
}

#pragma warning restore 1591
