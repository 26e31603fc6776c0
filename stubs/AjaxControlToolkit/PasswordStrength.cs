// Stand-in for AjaxControlToolkit's PasswordStrength extender: the properties the pages set.
// The real extender only emits client script that rates the target text box as the user types;
// that client-side behaviour is not rebuilt, so the control renders nothing of its own.
using System.Web.UI;

namespace AjaxControlToolkit
{
    public enum DisplayPosition { RightSide, LeftSide, BelowRight, BelowLeft, AboveRight, AboveLeft }
    public enum StrengthIndicatorTypes { Text, BarIndicator }

    public class PasswordStrength : Control
    {
        public string TargetControlID { get; set; }
        public string BehaviorID { get; set; }
        public DisplayPosition DisplayPosition { get; set; }
        public StrengthIndicatorTypes StrengthIndicatorType { get; set; }
        public string HelpStatusLabelID { get; set; }
        public string PrefixText { get; set; }
        public string TextStrengthDescriptions { get; set; }
        public string TextStrengthDescriptionStyles { get; set; }
    }
}
