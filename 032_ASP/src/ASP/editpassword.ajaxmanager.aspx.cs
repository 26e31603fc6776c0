/*
 * Builds the AJAX wiring, the header text and the tab items of the password edit page. One
 * RadAjaxManager is created and given forty AjaxSetting entries. Each entry pairs one control ID
 * that starts an asynchronous postback with the control IDs that get re-rendered in its response.
 * Each setting is built bottom-up: small methods each make one AjaxUpdatedControl, a collection
 * method adds them to the setting's UpdatedControls, and the setting method names the initiator.
 * The header labels are added to a RadCodeBlock whose render delegate picks them by position, so
 * their add order and the render indices must stay in step.
 */
namespace ASP {
    
    
    public partial class passwords_shared_editpassword_aspx : global::passwords_Shared_editpassword {
        
        /// <summary>
        /// Makes a new update target for the CopyClipboard8 setting. The ID string must stay equal
        /// to the page control's ID, so renaming AddAuditLink on the page means changing this
        /// string as well.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control119() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "AddAuditLink";
            return @__ctrl;
        }
        
        /// <summary>
        /// Second target of the CopyClipboard8 setting. It names the hidden password field so that
        /// field is re-rendered along with AddAuditLink.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control120() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "hiddenPasswordField";
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the UpdatedControls collection handed in by the CopyClipboard8 setting with two
        /// targets, AddAuditLink first. It calls Add on whatever collection it receives and does
        /// not clear it first, so calling it twice on one collection would list both targets twice.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control118(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control119();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control120();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Example: when CopyClipboard8 starts an asynchronous postback, the response re-renders
        /// AddAuditLink and hiddenPasswordField. Controls not listed here are not refreshed by that
        /// postback.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control117() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "CopyClipboard8";
            // The collection passed down belongs to this new setting, so the two targets attach to
            // this setting only.
            this.__BuildControl__control118(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// First target of the CopyClipboard9 setting. It is a new object rather than a reuse of
        /// the CopyClipboard8 target, so each setting owns its own entries.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control123() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "AddAuditLink";
            return @__ctrl;
        }
        
        /// <summary>
        /// Second target of the CopyClipboard9 setting, naming the same hidden password field as
        /// the CopyClipboard8 block.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control124() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "hiddenPasswordField";
            return @__ctrl;
        }
        
        /// <summary>
        /// Same two-target fill as the CopyClipboard8 collection, in the same order, applied to the
        /// CopyClipboard9 setting's collection.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control122(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control123();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control124();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Initiator CopyClipboard9 refreshes the same pair of controls as CopyClipboard8. Changing
        /// the targets for all copy buttons means editing every one of these blocks.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control121() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "CopyClipboard9";
            this.__BuildControl__control122(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// AddAuditLink target for the CopyClipboard10 setting, built as its own instance.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control127() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "AddAuditLink";
            return @__ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField target for the CopyClipboard10 setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control128() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "hiddenPasswordField";
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the CopyClipboard10 targets in the same order as the other copy-button blocks.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control126(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control127();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control128();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Setting whose initiator is CopyClipboard10. It refreshes AddAuditLink and
        /// hiddenPasswordField like the other copy buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control125() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "CopyClipboard10";
            this.__BuildControl__control126(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// AddAuditLink target for the CopyClipboard11 setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control131() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "AddAuditLink";
            return @__ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField target for the CopyClipboard11 setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control132() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "hiddenPasswordField";
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the CopyClipboard11 collection with the two targets built just above.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control130(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control131();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control132();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Setting whose initiator is CopyClipboard11, with the same two refreshed controls as the
        /// other copy buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control129() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "CopyClipboard11";
            this.__BuildControl__control130(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// AddAuditLink target for CopyClipboard12, the last of the five copy-button settings.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control135() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "AddAuditLink";
            return @__ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField target for the CopyClipboard12 setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control136() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "hiddenPasswordField";
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the CopyClipboard12 collection. The shape is identical to the four collections
        /// above, so a change to one usually belongs in all five.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control134(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control135();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control136();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Setting whose initiator is CopyClipboard12. It is added as the thirty-third entry of the
        /// manager's settings.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control133() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "CopyClipboard12";
            this.__BuildControl__control134(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// First of three targets refreshed when Password posts back. Unlike the copy-button
        /// targets, it sets a render mode.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control139() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "ConfirmPassword";
            // Inline makes the update panel that wraps the control render as a span instead of a
            // div, so the control can stay within a line of text instead of forcing a block break.
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Refreshes BadPasswordImage inline in the same Password response.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control140() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "BadPasswordImage";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Refreshes StrengthStatus inline, so a status shown beside the field can change in place.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control141() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "StrengthStatus";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds three targets in order: ConfirmPassword, BadPasswordImage, StrengthStatus. This is
        /// the only shown collection with three entries besides the ValidationScripts one.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control138(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control139();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control140();
            __ctrl.Add(@__ctrl2);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control141();
            __ctrl.Add(@__ctrl3);
        }
        
        /// <summary>
        /// When Password starts an asynchronous postback, ConfirmPassword, BadPasswordImage and
        /// StrengthStatus are all re-rendered in one response. The Password field is not among its
        /// own targets here, so it is not re-rendered by this setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control137() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "Password";
            this.__BuildControl__control138(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// Target for the SaveButton setting, shown inline.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control144() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "SaveProgressImage";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// SaveButton appears as a target of its own setting, so the server can change the button
        /// in the same response that handles its click.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control145() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "SaveButton";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds SaveProgressImage before SaveButton.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control143(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control144();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control145();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Setting whose initiator is SaveButton. Its postback re-renders the progress image and
        /// the button itself.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control142() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "SaveButton";
            this.__BuildControl__control143(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// CancelButton is the only target of its own setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control148() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "CancelButton";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// A collection with a single entry: only the initiating button is refreshed.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control147(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control148();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Setting whose initiator is CancelButton. Its postback refreshes nothing but that button.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control146() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "CancelButton";
            this.__BuildControl__control147(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// The ID string is used exactly as written, including its final letter, and must equal the
        /// page element's ID for the target to be found.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control151() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "bottomPositionDivx";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the single target of the ImageComboBox setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control150(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control151();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Setting whose initiator is ImageComboBox. A change there re-renders bottomPositionDivx,
        /// not the combo box itself.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control149() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "ImageComboBox";
            this.__BuildControl__control150(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// ValidationScripts names itself as a target, so its own markup is re-sent when it starts
        /// a postback.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control154() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "ValidationScripts";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Hour combo box target of the ValidationScripts setting, rendered inline.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control155() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "Val_HourRadComboBox";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Minute combo box target of the ValidationScripts setting, rendered inline.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control156() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "Val_MinuteRadComboBox";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds three targets in order: ValidationScripts itself, then the hour and minute combo
        /// boxes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control153(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control154();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control155();
            __ctrl.Add(@__ctrl2);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control156();
            __ctrl.Add(@__ctrl3);
        }
        
        /// <summary>
        /// Setting whose initiator is ValidationScripts. It refreshes itself together with both
        /// time combo boxes in one response.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control152() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "ValidationScripts";
            this.__BuildControl__control153(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// Scripts is both the initiator and the only target of its setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control159() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "Scripts";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// A single-entry collection for the Scripts setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control158(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control159();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Setting whose initiator is Scripts. Only its own markup is re-rendered on its postback.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control157() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "Scripts";
            this.__BuildControl__control158(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// Target refreshed when the reset option is toggled.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control162() {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "ResetNotification";
            @__ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds ResetNotification as the only target.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control161(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control162();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Setting whose initiator is PasswordResetEnabled. Its postback re-renders
        /// ResetNotification, so a notice can follow the option's state without a full page reload.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control160() {
            Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "PasswordResetEnabled";
            this.__BuildControl__control161(@__ctrl.UpdatedControls);
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the manager's AjaxSettings with forty settings, one per call, in a fixed order.
        /// This method only sequences them; each called builder defines its initiator and targets.
        /// The last twelve, entries twenty-nine to forty, are the CopyClipboard8 to 12, Password,
        /// SaveButton, CancelButton, ImageComboBox, ValidationScripts, Scripts and
        /// PasswordResetEnabled settings.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control5(Telerik.Web.UI.AjaxSettingsCollection __ctrl) {
            Telerik.Web.UI.AjaxSetting @__ctrl1;
            @__ctrl1 = this.__BuildControl__control6();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxSetting @__ctrl2;
            @__ctrl2 = this.__BuildControl__control10();
            __ctrl.Add(@__ctrl2);
            Telerik.Web.UI.AjaxSetting @__ctrl3;
            @__ctrl3 = this.__BuildControl__control14();
            __ctrl.Add(@__ctrl3);
            Telerik.Web.UI.AjaxSetting @__ctrl4;
            @__ctrl4 = this.__BuildControl__control18();
            __ctrl.Add(@__ctrl4);
            Telerik.Web.UI.AjaxSetting @__ctrl5;
            @__ctrl5 = this.__BuildControl__control22();
            __ctrl.Add(@__ctrl5);
            Telerik.Web.UI.AjaxSetting @__ctrl6;
            @__ctrl6 = this.__BuildControl__control26();
            __ctrl.Add(@__ctrl6);
            Telerik.Web.UI.AjaxSetting @__ctrl7;
            @__ctrl7 = this.__BuildControl__control30();
            __ctrl.Add(@__ctrl7);
            Telerik.Web.UI.AjaxSetting @__ctrl8;
            @__ctrl8 = this.__BuildControl__control34();
            __ctrl.Add(@__ctrl8);
            Telerik.Web.UI.AjaxSetting @__ctrl9;
            @__ctrl9 = this.__BuildControl__control38();
            __ctrl.Add(@__ctrl9);
            Telerik.Web.UI.AjaxSetting @__ctrl10;
            @__ctrl10 = this.__BuildControl__control42();
            __ctrl.Add(@__ctrl10);
            Telerik.Web.UI.AjaxSetting @__ctrl11;
            @__ctrl11 = this.__BuildControl__control46();
            __ctrl.Add(@__ctrl11);
            Telerik.Web.UI.AjaxSetting @__ctrl12;
            @__ctrl12 = this.__BuildControl__control50();
            __ctrl.Add(@__ctrl12);
            Telerik.Web.UI.AjaxSetting @__ctrl13;
            @__ctrl13 = this.__BuildControl__control54();
            __ctrl.Add(@__ctrl13);
            Telerik.Web.UI.AjaxSetting @__ctrl14;
            @__ctrl14 = this.__BuildControl__control58();
            __ctrl.Add(@__ctrl14);
            Telerik.Web.UI.AjaxSetting @__ctrl15;
            @__ctrl15 = this.__BuildControl__control62();
            __ctrl.Add(@__ctrl15);
            Telerik.Web.UI.AjaxSetting @__ctrl16;
            @__ctrl16 = this.__BuildControl__control66();
            __ctrl.Add(@__ctrl16);
            Telerik.Web.UI.AjaxSetting @__ctrl17;
            @__ctrl17 = this.__BuildControl__control70();
            __ctrl.Add(@__ctrl17);
            Telerik.Web.UI.AjaxSetting @__ctrl18;
            @__ctrl18 = this.__BuildControl__control74();
            __ctrl.Add(@__ctrl18);
            Telerik.Web.UI.AjaxSetting @__ctrl19;
            @__ctrl19 = this.__BuildControl__control78();
            __ctrl.Add(@__ctrl19);
            Telerik.Web.UI.AjaxSetting @__ctrl20;
            @__ctrl20 = this.__BuildControl__control82();
            __ctrl.Add(@__ctrl20);
            Telerik.Web.UI.AjaxSetting @__ctrl21;
            @__ctrl21 = this.__BuildControl__control86();
            __ctrl.Add(@__ctrl21);
            Telerik.Web.UI.AjaxSetting @__ctrl22;
            @__ctrl22 = this.__BuildControl__control89();
            __ctrl.Add(@__ctrl22);
            Telerik.Web.UI.AjaxSetting @__ctrl23;
            @__ctrl23 = this.__BuildControl__control93();
            __ctrl.Add(@__ctrl23);
            Telerik.Web.UI.AjaxSetting @__ctrl24;
            @__ctrl24 = this.__BuildControl__control97();
            __ctrl.Add(@__ctrl24);
            Telerik.Web.UI.AjaxSetting @__ctrl25;
            @__ctrl25 = this.__BuildControl__control101();
            __ctrl.Add(@__ctrl25);
            Telerik.Web.UI.AjaxSetting @__ctrl26;
            @__ctrl26 = this.__BuildControl__control105();
            __ctrl.Add(@__ctrl26);
            Telerik.Web.UI.AjaxSetting @__ctrl27;
            @__ctrl27 = this.__BuildControl__control109();
            __ctrl.Add(@__ctrl27);
            Telerik.Web.UI.AjaxSetting @__ctrl28;
            @__ctrl28 = this.__BuildControl__control113();
            __ctrl.Add(@__ctrl28);
            Telerik.Web.UI.AjaxSetting @__ctrl29;
            // Entry twenty-nine, built from control117, is the CopyClipboard8 setting.
            @__ctrl29 = this.__BuildControl__control117();
            __ctrl.Add(@__ctrl29);
            Telerik.Web.UI.AjaxSetting @__ctrl30;
            @__ctrl30 = this.__BuildControl__control121();
            __ctrl.Add(@__ctrl30);
            Telerik.Web.UI.AjaxSetting @__ctrl31;
            @__ctrl31 = this.__BuildControl__control125();
            __ctrl.Add(@__ctrl31);
            Telerik.Web.UI.AjaxSetting @__ctrl32;
            @__ctrl32 = this.__BuildControl__control129();
            __ctrl.Add(@__ctrl32);
            Telerik.Web.UI.AjaxSetting @__ctrl33;
            @__ctrl33 = this.__BuildControl__control133();
            __ctrl.Add(@__ctrl33);
            Telerik.Web.UI.AjaxSetting @__ctrl34;
            // Builder numbers jump by different amounts because each setting's number is followed
            // by its collection and target builders. For example, 137 is the Password setting, 138
            // its collection and 139 to 141 its three targets, so the next setting is 142.
            @__ctrl34 = this.__BuildControl__control137();
            __ctrl.Add(@__ctrl34);
            Telerik.Web.UI.AjaxSetting @__ctrl35;
            @__ctrl35 = this.__BuildControl__control142();
            __ctrl.Add(@__ctrl35);
            Telerik.Web.UI.AjaxSetting @__ctrl36;
            @__ctrl36 = this.__BuildControl__control146();
            __ctrl.Add(@__ctrl36);
            Telerik.Web.UI.AjaxSetting @__ctrl37;
            // Entry thirty-seven jumps only from 146 to 149, because CancelButton used 147 for its
            // collection and 148 for its single target.
            @__ctrl37 = this.__BuildControl__control149();
            __ctrl.Add(@__ctrl37);
            Telerik.Web.UI.AjaxSetting @__ctrl38;
            @__ctrl38 = this.__BuildControl__control152();
            __ctrl.Add(@__ctrl38);
            Telerik.Web.UI.AjaxSetting @__ctrl39;
            @__ctrl39 = this.__BuildControl__control157();
            __ctrl.Add(@__ctrl39);
            Telerik.Web.UI.AjaxSetting @__ctrl40;
            // The final entry is the PasswordResetEnabled setting.
            @__ctrl40 = this.__BuildControl__control160();
            __ctrl.Add(@__ctrl40);
        }
        
        /// <summary>
        /// Creates the page's AJAX manager and stores it in the RadAjaxManager1 member before
        /// configuring it, so that member and the returned object are the same instance.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadAjaxManager __BuildControlRadAjaxManager1() {
            Telerik.Web.UI.RadAjaxManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadAjaxManager();
            this.RadAjaxManager1 = @__ctrl;
            // The skin is applied before the ID and settings are set. Values assigned afterward
            // take precedence over any skin value for the same property.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadAjaxManager1";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("AsyncPostBackTimeout", "3600");
            // AsyncPostBackTimeout goes through IAttributeAccessor as a plain string attribute
            // rather than a typed property, so no type check applies to it here. The settings
            // chain then fills AjaxSettings on this same manager.
            this.__BuildControl__control5(@__ctrl.AjaxSettings);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates Image2 and stores it in the page member. The tilde in ImageUrl is resolved
        /// against the application root, so the path holds under any virtual directory.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Image __BuildControlImage2() {
            System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Image();
            this.Image2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image2";
            @__ctrl.ImageUrl = "~/images/nav-osc.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline;
            return @__ctrl;
        }
        
        /// <summary>
        /// Page title label with fixed text, skinned before its ID and text are set.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlTitleLabel() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.TitleLabel = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "TitleLabel";
            @__ctrl.Text = "Edit Password";
            return @__ctrl;
        }
        
        /// <summary>
        /// Its text deliberately ends in "the " mid-sentence. The render method writes the quoted
        /// password list name right after this label, so changing this text changes how that
        /// sentence reads.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlDescriptionText() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.DescriptionText = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "DescriptionText";
            @__ctrl.Text = "Please edit the password below, stored within the ";
            return @__ctrl;
        }
        
        /// <summary>
        /// TreePath starts empty. Whatever text it holds when rendering happens is written after
        /// "Password List".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.Label __BuildControlTreePath() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.TreePath = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "TreePath";
            @__ctrl.Text = "";
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the code block around the two header labels. The order of AddParsedSubObject
        /// calls fixes their child indices: DescriptionText is 0 and TreePath is 1.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadCodeBlock __BuildControlRadCodeBlock2() {
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            this.RadCodeBlock2 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock2";
            System.Web.UI.WebControls.Label @__ctrl1;
            @__ctrl1 = this.__BuildControlDescriptionText();
            System.Web.UI.WebControls.Label @__ctrl2;
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // DescriptionText goes in first and becomes child index 0, which the render method
            // reads.
            @__parser.AddParsedSubObject(@__ctrl1);
            @__ctrl2 = this.__BuildControlTreePath();
            // TreePath goes in second and becomes index 1. Swapping these two calls would swap the
            // labels in the rendered sentence.
            @__parser.AddParsedSubObject(@__ctrl2);
            // The block renders through this delegate instead of its default child rendering. The
            // labels appear only where __RenderRadCodeBlock2 renders them, by index.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock2));
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes the header div around the labels. Example: with Session["PasswordList"] holding
        /// "Servers", the output is the div, the DescriptionText label, then
        /// &lt;strong&gt;'Servers'&lt;/strong&gt; Password List&amp;nbsp;, then the TreePath label,
        /// a period and two line breaks.
        /// </summary>
        private void __RenderRadCodeBlock2(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            __w.Write("\r\n            <div id=\"titleText\">\r\n                ");
            // Index 0 must be DescriptionText, set by the add order in
            // __BuildControlRadCodeBlock2.
            parameterContainer.Controls[0].RenderControl(__w);
            __w.Write("\r\n                <strong>\'");
            // The session value is converted from object to string and then HTML-encoded, so
            // markup characters in the list name are written as text. For example, A&B becomes
            // A&amp;B.
            __w.Write(this.Server.HtmlEncode(Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this.Session["PasswordList"])));
            __w.Write("\'</strong> Password List&nbsp;");
            // Index 1 must be TreePath. Adding another child ahead of it in the builder would
            // shift this index.
            parameterContainer.Controls[1].RenderControl(__w);
            __w.Write(".<br /><br />\r\n             </div>\r\n        ");
        }


        /// <summary>
        /// First tab item, with its caption only. No ID is set, so it is not stored in a page
        /// member.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab __BuildControl__control164() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Password Details";
            return @__ctrl;
        }

        /// <summary>
        /// Notes tab item.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab __BuildControl__control165() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Notes";
            return @__ctrl;
        }

        /// <summary>
        /// Security tab item.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab __BuildControl__control166() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Security";
            return @__ctrl;
        }

        /// <summary>
        /// Active Directory Actions tab item.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab __BuildControl__control167() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Active Directory Actions";
            return @__ctrl;
        }

        /// <summary>
        /// Reset Options tab item. It starts hidden.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab __BuildControl__control168() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Reset Options";
            // With Visible false the tab is not rendered unless Visible is set to true later in
            // the request.
            @__ctrl.Visible = false;
            return @__ctrl;
        }

        /// <summary>
        /// Heartbeat Options tab item. It also starts hidden.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab __BuildControl__control169() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Heartbeat Options";
            @__ctrl.Visible = false;
            return @__ctrl;
        }

        /// <summary>
        /// Browser Form Fields tab item. Like the two before it, it starts hidden and renders only
        /// if Visible is later set to true.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadTab __BuildControl__control170() {
            Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Browser Form Fields";
            @__ctrl.Visible = false;
            return @__ctrl;
        }
    }
}
