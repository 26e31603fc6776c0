namespace ASP
{
    
    
    /// <summary>
    /// passwords_shared_editpassword_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    public partial class passwords_shared_editpassword_aspx : global::passwords_Shared_editpassword
    {
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control48() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField6VisibilityButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control49() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField6Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control47(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control48();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control49();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control46() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField6VisibilityButton";
            this.__BuildControl__control47(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control52() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField6GeneratePasswordButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control53() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField6Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control51(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control52();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control53();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control50() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField6GeneratePasswordButton";
            this.__BuildControl__control51(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control56() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField7VisibilityButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control57() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField7Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control55(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control56();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control57();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control54() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField7VisibilityButton";
            this.__BuildControl__control55(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control60() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField7GeneratePasswordButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control61() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField7Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control59(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control60();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control61();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control58() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField7GeneratePasswordButton";
            this.__BuildControl__control59(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control64() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField8VisibilityButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control65() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField8Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control63(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control64();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control65();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control62() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField8VisibilityButton";
            this.__BuildControl__control63(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control68() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField8GeneratePasswordButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control69() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField8Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control67(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control68();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control69();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control66() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField8GeneratePasswordButton";
            this.__BuildControl__control67(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control72() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField9VisibilityButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control73() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField9Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control71(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control72();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control73();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control70() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField9VisibilityButton";
            this.__BuildControl__control71(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control76() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField9GeneratePasswordButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control77() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField9Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control75(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control76();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control77();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control74() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField9GeneratePasswordButton";
            this.__BuildControl__control75(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control80() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField10VisibilityButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control81() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField10Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control79(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control80();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control81();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control78() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField10VisibilityButton";
            this.__BuildControl__control79(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control84() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField10GeneratePasswordButton";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control85() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "GenericField10Password";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control83(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control84();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control85();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control82() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GenericField10GeneratePasswordButton";
            this.__BuildControl__control83(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control88() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "PasswordPanel";
            __ctrl.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control87(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control88();
            __ctrl.Add(__ctrl1);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control86() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "GeneratePasswordButton";
            this.__BuildControl__control87(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control91() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AddAuditLink";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control92() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "hiddenPasswordField";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control90(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control91();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control92();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control89() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "CopyClipboard";
            this.__BuildControl__control90(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control95() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AddAuditLink";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control96() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "hiddenPasswordField";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control94(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control95();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control96();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control93() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "CopyClipboard2";
            this.__BuildControl__control94(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control99() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AddAuditLink";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control100() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "hiddenPasswordField";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control98(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control99();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control100();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control97() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "CopyClipboard3";
            this.__BuildControl__control98(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control103() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AddAuditLink";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control104() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "hiddenPasswordField";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control102(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control103();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control104();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control101() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "CopyClipboard4";
            this.__BuildControl__control102(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control107() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AddAuditLink";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control108() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "hiddenPasswordField";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control106(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control107();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control108();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control105() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "CopyClipboard5";
            this.__BuildControl__control106(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control111() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AddAuditLink";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control112() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "hiddenPasswordField";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control110(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control111();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control112();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control109() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "CopyClipboard6";
            this.__BuildControl__control110(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control115() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AddAuditLink";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control116() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "hiddenPasswordField";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control114(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control115();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control116();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCode()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control113() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "CopyClipboard7";
            this.__BuildControl__control114(__ctrl.UpdatedControls);
            return __ctrl;
        }
    }
}
