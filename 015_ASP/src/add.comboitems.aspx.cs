namespace ASP {
    public partial class passwords_templates_add_aspx : global::passwords_templates_add {
        
        // Items of field 2's strength policy selector: the same fallback entry and separator as
        // fields 3, 4 and 10 (__BuildControl__control299 / 313 / 397); each builder returns a new item.
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control285(global::Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
            @__ctrl.Add(this.__BuildControl__control300());
            @__ctrl.Add(this.__BuildControl__control301());
        }
        
        // Items of field 10's type selector: the seven field types (values 1-7) in the same order as
        // fields 3, 4 and 5 (__BuildControl__control291 / 305 / 319), which the client script compares.
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control389(global::Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
            @__ctrl.Add(this.__BuildControl__control292());
            @__ctrl.Add(this.__BuildControl__control293());
            @__ctrl.Add(this.__BuildControl__control294());
            @__ctrl.Add(this.__BuildControl__control295());
            @__ctrl.Add(this.__BuildControl__control296());
            @__ctrl.Add(this.__BuildControl__control297());
            @__ctrl.Add(this.__BuildControl__control298());
        }
    }
}
