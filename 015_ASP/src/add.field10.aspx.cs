/*
|--------------------------------------------------------------------------
| PASSWORDS TEMPLATES
|--------------------------------------------------------------------------
*/
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

using Telerik.Web.UI;

namespace ASP{
	public partial class passwords_templates_add_aspx : passwords_templates_add{
		
		/// <summary>
		/// Creates the field-type combo box, stores it in the page field GenField10FieldType so
		/// other page code can read it, and returns that same instance. ApplyStyleSheetSkin runs
		/// before the explicit settings, so the Metro skin, sizes and other values set afterwards
		/// override whatever the page's style sheet skin supplies.
		/// </summary>
		private Telerik.Web.UI.RadComboBox __BuildControlGenField10FieldType() {
			
				Telerik.Web.UI.RadComboBox __ctrl;
				
				GenField10FieldType = new global::Telerik.Web.UI.RadComboBox();
				
				GenField10FieldType.ApplyStyleSheetSkin(this);
				
				GenField10FieldType.ID = "GenField10FieldType";
				GenField10FieldType.Skin = "Metro";
				// With CausesValidation false, a postback started from this box does not run the
				// page's validators.
				GenField10FieldType.CausesValidation = false;
				GenField10FieldType.Width = new System.Web.UI.WebControls.Unit(320D, System.Web.UI.WebControls.UnitType.Pixel);
				// MaxHeight caps the open drop-down list at 220 px, while Width fixes the closed
				// box at 320 px.
				GenField10FieldType.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
				// This names a client-side JavaScript function that the browser calls when the
				// user picks another type; no server code runs for that change here.
				GenField10FieldType.OnClientSelectedIndexChanged = "showField10Settings";
				// The items are added straight into this box's Items collection, so they exist as
				// soon as the control is built.
				this.__BuildControl__control389(GenField10FieldType.Items);
				__ctrl = GenField10FieldType;
				return __ctrl;
		}
		
		/// <summary>
		/// Builds the fallback choice for the strength-policy box. Its Value is an empty string
		/// instead of a policy key, so a posted empty value is how this choice can be told apart
		/// from a specific policy.
		/// </summary>
		private Telerik.Web.UI.RadComboBoxItem __BuildControl__control398() {
			
				Telerik.Web.UI.RadComboBoxItem __ctrl;
				Telerik.Web.UI.RadComboBoxItem __ctrl1;
				
				__ctrl1 = new global::Telerik.Web.UI.RadComboBoxItem();
				__ctrl1.ApplyStyleSheetSkin(this);
				
				__ctrl1.Text = "Use Policy assigned to Password List";
				__ctrl1.Value = "";
				__ctrl = __ctrl1;
				return __ctrl;
		}
		
		/// <summary>
		/// Builds a divider item for the policy list. IsSeparator makes it unselectable, and the
		/// inline height with !important overrides the height the skin would give it.
		/// </summary>
		private Telerik.Web.UI.RadComboBoxItem __BuildControl__control399() {
			
				Telerik.Web.UI.RadComboBoxItem __ctrl;
				Telerik.Web.UI.RadComboBoxItem __ctrl1;
				
				__ctrl1 = new global::Telerik.Web.UI.RadComboBoxItem();
				__ctrl1.ApplyStyleSheetSkin(this);
				
				__ctrl1.Text = "";
				__ctrl1.IsSeparator = true;
				__ctrl1.CssClass = "BaseColor";
				__ctrl1.Attributes.Add("style", "height: 10px !important;");
				__ctrl = __ctrl1;
				return __ctrl;
		}
		
		/// <summary>
		/// Adds the fallback item first and the separator second, so the fallback choice sits at
		/// the top of the list above the divider.
		/// </summary>
		private void __BuildControl__control397(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
			
				//Select Policy assigned to password list

				Telerik.Web.UI.RadComboBoxItem __item398 = this.__BuildControl__control398();
				__ctrl.Add(__item398);

				Telerik.Web.UI.RadComboBoxItem __item399 = this.__BuildControl__control399();
				__ctrl.Add(__item399);
		}
		
		/// <summary>
		/// Creates the strength-policy combo box and stores it in GenField10PasswordStrengthPolicy.
		/// It is sized like the other boxes, 320 px wide with a 220 px drop-down.
		/// </summary>
		private Telerik.Web.UI.RadComboBox __BuildControlGenField10PasswordStrengthPolicy() {
			
				Telerik.Web.UI.RadComboBox __ctrl;
				
				GenField10PasswordStrengthPolicy = new global::Telerik.Web.UI.RadComboBox();
				
				GenField10PasswordStrengthPolicy.ApplyStyleSheetSkin(this);
				
				GenField10PasswordStrengthPolicy.ID = "GenField10PasswordStrengthPolicy";
				GenField10PasswordStrengthPolicy.Skin = "Metro";
				GenField10PasswordStrengthPolicy.Width = new System.Web.UI.WebControls.Unit(320D, System.Web.UI.WebControls.UnitType.Pixel);
				GenField10PasswordStrengthPolicy.CausesValidation = false;
				GenField10PasswordStrengthPolicy.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
				// display: none hides this box on its own, so it stays hidden even after its
				// parent div is shown, until client script changes its style.
				GenField10PasswordStrengthPolicy.Attributes.Add("style", "padding-top: 5px; display: none;");
				this.__BuildControl__control397(GenField10PasswordStrengthPolicy.Items);
				__ctrl = GenField10PasswordStrengthPolicy;
				return __ctrl;
		}
		
		/// <summary>
		/// Builds the fallback choice for the generator box. As with the policy box, its empty
		/// Value marks that no specific generator was chosen.
		/// </summary>
		private Telerik.Web.UI.RadComboBoxItem __BuildControl__control401() {
			
				Telerik.Web.UI.RadComboBoxItem __ctrl;
				Telerik.Web.UI.RadComboBoxItem __ctrl1;
				
				__ctrl1 = new global::Telerik.Web.UI.RadComboBoxItem();
				__ctrl1.ApplyStyleSheetSkin(this);
				
				__ctrl1.Text = "Use Generator assigned to Password List";
				__ctrl1.Value = "";
				__ctrl = __ctrl1;
				return __ctrl;
		}
		
		/// <summary>
		/// Builds the divider item for the generator list, with the same unselectable flag and
		/// forced 10 px height as the policy divider.
		/// </summary>
		private Telerik.Web.UI.RadComboBoxItem __BuildControl__control402() {
			
				Telerik.Web.UI.RadComboBoxItem __ctrl;
				Telerik.Web.UI.RadComboBoxItem __ctrl1;
				
				__ctrl1 = new global::Telerik.Web.UI.RadComboBoxItem();
				__ctrl1.ApplyStyleSheetSkin(this);
				
				__ctrl1.Text = "";
				__ctrl1.IsSeparator = true;
				__ctrl1.CssClass = "BaseColor";
				__ctrl1.Attributes.Add("style", "height: 10px !important;");
				__ctrl = __ctrl1;
				return __ctrl;
		}
		
		/// <summary>
		/// Fills a generator box's item collection with the fallback choice first and the divider
		/// under it.
		/// </summary>
		private void __BuildControl__control400(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {

				Telerik.Web.UI.RadComboBoxItem __item401 = this.__BuildControl__control401();
				__ctrl.Add(__item401);

				Telerik.Web.UI.RadComboBoxItem __item402 = this.__BuildControl__control402();
				__ctrl.Add(__item402);
		}
		
		/// <summary>
		/// Creates the generator combo box and stores it in GenField10PasswordGenerator. Unlike the
		/// policy box it has no display: none, so it becomes visible as soon as its parent div
		/// does.
		/// </summary>
		private Telerik.Web.UI.RadComboBox __BuildControlGenField10PasswordGenerator() {
			
				Telerik.Web.UI.RadComboBox __ctrl;
				
				GenField10PasswordGenerator = new global::Telerik.Web.UI.RadComboBox();
				
				GenField10PasswordGenerator.ApplyStyleSheetSkin(this);
				
				GenField10PasswordGenerator.ID = "GenField10PasswordGenerator";
				GenField10PasswordGenerator.Skin = "Metro";
				GenField10PasswordGenerator.Width = new System.Web.UI.WebControls.Unit(320D, System.Web.UI.WebControls.UnitType.Pixel);
				GenField10PasswordGenerator.CausesValidation = false;
				GenField10PasswordGenerator.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
				this.__BuildControl__control400(GenField10PasswordGenerator.Items);
				__ctrl = GenField10PasswordGenerator;
				return __ctrl;
		}
		
		/// <summary>
		/// Builds the hidden div that wraps the password-field options and stores it in
		/// PasswordField10Settings. Each build method here assigns a page field, so calling one
		/// twice would replace the field with a new control.
		/// </summary>
		private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlPasswordField10Settings() {
			
				System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
				
				PasswordField10Settings = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
				
				PasswordField10Settings.ID = "PasswordField10Settings";
				// The div starts hidden. Nothing on the server side here shows it; only a change
				// to its style in the browser can.
				PasswordField10Settings.Attributes.Add("style", "display: none;");
				System.Web.UI.IParserAccessor __parser = PasswordField10Settings;
				// AddParsedSubObject appends children in call order, so the markup renders as the
				// prompt text, the policy box, a line break, the generator box, and then trailing
				// whitespace.
				__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                        Select Password Generator options.\r\n                                                    "));
				Telerik.Web.UI.RadComboBox __policyCtrl = this.__BuildControlGenField10PasswordStrengthPolicy();
				__parser.AddParsedSubObject(__policyCtrl);
				__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    <br />\r\n                                                    "));
				Telerik.Web.UI.RadComboBox __generatorCtrl = this.__BuildControlGenField10PasswordGenerator();
				__parser.AddParsedSubObject(__generatorCtrl);
				__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    "));
				__ctrl = PasswordField10Settings;
				return __ctrl;
		}
		
		/// <summary>
		/// Creates the text box for the list's comma-separated values and stores it in
		/// SelectField10Values. It is 316 px wide, 4 px narrower than the combo boxes.
		/// </summary>
		private System.Web.UI.WebControls.TextBox __BuildControlSelectField10Values() {
			
				System.Web.UI.WebControls.TextBox __ctrl;
				
				SelectField10Values = new global::System.Web.UI.WebControls.TextBox();
				
				SelectField10Values.ApplyStyleSheetSkin(this);
				
				SelectField10Values.ID = "SelectField10Values";
				SelectField10Values.Width = new System.Web.UI.WebControls.Unit(316D, System.Web.UI.WebControls.UnitType.Pixel);
				__ctrl = SelectField10Values;
				return __ctrl;
		}
		
		/// <summary>
		/// Builds the hidden div for list settings, holding the instruction text followed by the
		/// values text box. The text asks for comma-separated values, but nothing here splits or
		/// checks what is entered.
		/// </summary>
		private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlSelectField10Settings() {
			
				System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
				
				SelectField10Settings = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
				
				SelectField10Settings.ID = "SelectField10Settings";
				SelectField10Settings.Attributes.Add("style", "display: none;");
				System.Web.UI.IParserAccessor __parser = SelectField10Settings;
				__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                        Enter your List values below, separated by commas.<br />\r\n                                                        "));
				System.Web.UI.WebControls.TextBox __valuesCtrl = this.__BuildControlSelectField10Values();
				__parser.AddParsedSubObject(__valuesCtrl);
				__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    "));
				__ctrl = SelectField10Settings;
				return __ctrl;
		}
		
		/// <summary>
		/// Creates the text box for radio values and stores it in RadioField10Values. It has the
		/// same 316 px width as the list values box.
		/// </summary>
		private System.Web.UI.WebControls.TextBox __BuildControlRadioField10Values() {
			
				System.Web.UI.WebControls.TextBox __ctrl;
				
				RadioField10Values = new global::System.Web.UI.WebControls.TextBox();
				
				RadioField10Values.ApplyStyleSheetSkin(this);
				
				RadioField10Values.ID = "RadioField10Values";
				RadioField10Values.Width = new System.Web.UI.WebControls.Unit(316D, System.Web.UI.WebControls.UnitType.Pixel);
				__ctrl = RadioField10Values;
				return __ctrl;
		}
		
		/// <summary>
		/// Builds the hidden radio-settings div the same way as the list-settings div: the
		/// instruction literal first, then the text box, then trailing whitespace.
		/// </summary>
		private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlRadioField10Settings() {
			
				System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
				
				RadioField10Settings = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
				
				RadioField10Settings.ID = "RadioField10Settings";
				RadioField10Settings.Attributes.Add("style", "display: none;");
				System.Web.UI.IParserAccessor __parser = RadioField10Settings;
				__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                        Enter your Radio values below, separated by commas.<br />\r\n                                                        "));
				System.Web.UI.WebControls.TextBox __valuesCtrl = this.__BuildControlRadioField10Values();
				__parser.AddParsedSubObject(__valuesCtrl);
				__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n                                                    "));
				__ctrl = RadioField10Settings;
				return __ctrl;
		}
	}
}
