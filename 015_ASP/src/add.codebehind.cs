// Code-behind of ~/passwords/templates/add.aspx: the control fields the generated builders assign.
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

public partial class passwords_templates_add : System.Web.UI.Page {
    /// <summary>
    /// Each statement declares several separate control references, one per control, so removing a
    /// control from the markup means removing only its own name from the list.
    /// </summary>
    protected CheckBox GenericField3CheckBox, GenericField3EncryptCheckBox, GenericField3RequiredCheckBox,
        GenericField4CheckBox, GenericField4EncryptCheckBox, GenericField4RequiredCheckBox,
        GenericField5CheckBox, GenericField5EncryptCheckBox, GenericField5RequiredCheckBox;
    protected Label GenericField3Label, GenericField4Label, GenericField5Label;
    /// <summary>
    /// The Values text boxes exist only for field numbers 2, 3, 4 and 10, while the generic text
    /// boxes cover 3 to 5.
    /// </summary>
    protected TextBox GenericField3Textbox, GenericField4Textbox, GenericField5Textbox,
        SelectField2Values, SelectField3Values, SelectField4Values, SelectField10Values,
        RadioField2Values, RadioField3Values, RadioField4Values, RadioField10Values;
    /// <summary>
    /// The numbers differ by group: type selectors cover 3, 4, 5 and 10, strength policies 2 to 5
    /// and 10, and generators 2, 3, 4 and 10, so code looping over field numbers cannot expect
    /// every control to exist.
    /// </summary>
    protected RadComboBox GenField3FieldType, GenField4FieldType, GenField5FieldType, GenField10FieldType,
        GenField2PasswordStrengthPolicy, GenField3PasswordStrengthPolicy, GenField4PasswordStrengthPolicy,
        GenField5PasswordStrengthPolicy, GenField10PasswordStrengthPolicy,
        GenField2PasswordGenerator, GenField3PasswordGenerator, GenField4PasswordGenerator, GenField10PasswordGenerator;
    /// <summary>
    /// An HtmlGenericControl is a plain server-side HTML element, so these settings blocks can be
    /// shown or hidden on the server through Visible or their attributes.
    /// </summary>
    protected HtmlGenericControl PasswordField2Settings, PasswordField3Settings, PasswordField4Settings, PasswordField10Settings,
        SelectField2Settings, SelectField3Settings, SelectField4Settings, SelectField10Settings,
        RadioField2Settings, RadioField3Settings, RadioField4Settings, RadioField10Settings;
}
