Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control564 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control564() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Korean (EUC)"

        ctrl.Value = "euc-kr"

        ctrl.ToolTip = "CodePage = euc-kr"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control565 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control565() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Korean (ISO)"

        ctrl.Value = "iso-2022-kr"

        ctrl.ToolTip = "CodePage = iso-2022-kr"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control566 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control566() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Korean (Johab)"

        ctrl.Value = "Johab"

        ctrl.ToolTip = "CodePage = Johab"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control567 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control567() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Korean (Mac)"

        ctrl.Value = "x-mac-korean"

        ctrl.ToolTip = "CodePage = x-mac-korean"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control568 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control568() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Korean Wansung"

        ctrl.Value = "x-cp20949"

        ctrl.ToolTip = "CodePage = x-cp20949"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control569 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control569() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Latin 3 (ISO)"

        ctrl.Value = "iso-8859-3"

        ctrl.ToolTip = "CodePage = iso-8859-3"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control570 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control570() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Latin 9 (ISO)"

        ctrl.Value = "iso-8859-15"

        ctrl.ToolTip = "CodePage = iso-8859-15"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control571 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control571() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Nordic (DOS)"

        ctrl.Value = "IBM865"

        ctrl.ToolTip = "CodePage = IBM865"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control572 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control572() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Norwegian (IA5)"

        ctrl.Value = "x-IA5-Norwegian"

        ctrl.ToolTip = "CodePage = x-IA5-Norwegian"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control573 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control573() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "OEM Cyrillic"

        ctrl.Value = "IBM855"

        ctrl.ToolTip = "CodePage = IBM855"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control574 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control574() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "OEM Multilingual Latin I"

        ctrl.Value = "IBM00858"

        ctrl.ToolTip = "CodePage = IBM00858"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control575 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control575() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "OEM United States"

        ctrl.Value = "IBM437"

        ctrl.ToolTip = "CodePage = IBM437"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control576 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control576() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Portuguese (DOS)"

        ctrl.Value = "IBM860"

        ctrl.ToolTip = "CodePage = IBM860"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control577 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control577() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Romanian (Mac)"

        ctrl.Value = "x-mac-romanian"

        ctrl.ToolTip = "CodePage = x-mac-romanian"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control578 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control578() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Swedish (IA5)"

        ctrl.Value = "x-IA5-Swedish"

        ctrl.ToolTip = "CodePage = x-IA5-Swedish"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control579 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control579() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "T.61"

        ctrl.Value = "x-cp20261"

        ctrl.ToolTip = "CodePage = x-cp20261"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control580 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control580() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "TCA Taiwan"

        ctrl.Value = "x-cp20001"

        ctrl.ToolTip = "CodePage = x-cp20001"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control581 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control581() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "TeleText Taiwan"

        ctrl.Value = "x-cp20004"

        ctrl.ToolTip = "CodePage = x-cp20004"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control582 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control582() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Thai (Mac)"

        ctrl.Value = "x-mac-thai"

        ctrl.ToolTip = "CodePage = x-mac-thai"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control583 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control583() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Thai (Windows)"

        ctrl.Value = "windows-874"

        ctrl.ToolTip = "CodePage = windows-874"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control584 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control584() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Turkish (DOS)"

        ctrl.Value = "ibm857"

        ctrl.ToolTip = "CodePage = ibm857"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control585 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control585() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Turkish (ISO)"

        ctrl.Value = "iso-8859-9"

        ctrl.ToolTip = "CodePage = iso-8859-9"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control586 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control586() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Turkish (Mac)"

        ctrl.Value = "x-mac-turkish"

        ctrl.ToolTip = "CodePage = x-mac-turkish"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control587 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control587() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Turkish (Windows)"

        ctrl.Value = "windows-1254"

        ctrl.ToolTip = "CodePage = windows-1254"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control588 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control588() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Ukrainian (Mac)"

        ctrl.Value = "x-mac-ukrainian"

        ctrl.ToolTip = "CodePage = x-mac-ukrainian"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control589 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control589() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Unicode"

        ctrl.Value = "utf-16"

        ctrl.ToolTip = "CodePage = utf-16"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control590 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control590() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Unicode (Big endian)"

        ctrl.Value = "unicodeFFFE"

        ctrl.ToolTip = "CodePage = unicodeFFFE"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control591 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control591() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Unicode (UTF-32 Big endian)"

        ctrl.Value = "utf-32BE"

        ctrl.ToolTip = "CodePage = utf-32BE"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control592 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control592() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Unicode (UTF-32)"

        ctrl.Value = "utf-32"

        ctrl.ToolTip = "CodePage = utf-32"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control593 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control593() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Unicode (UTF-7)"

        ctrl.Value = "utf-7"

        ctrl.ToolTip = "CodePage = utf-7"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control594 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control594() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Unicode (UTF-8)"

        ctrl.Value = "utf-8"

        ctrl.ToolTip = "CodePage = utf-8"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control595 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control595() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "US-ASCII"

        ctrl.Value = "us-ascii"

        ctrl.ToolTip = "CodePage = us-ascii"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control596 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control596() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Vietnamese (Windows)"

        ctrl.Value = "windows-1258"

        ctrl.ToolTip = "CodePage = windows-1258"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control597 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control597() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Wang Taiwan"

        ctrl.Value = "x-cp20005"

        ctrl.ToolTip = "CodePage = x-cp20005"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control598 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control598() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Western European (DOS)"

        ctrl.Value = "ibm850"

        ctrl.ToolTip = "CodePage = ibm850"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control599 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control599() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Western European (IA5)"

        ctrl.Value = "x-IA5"

        ctrl.ToolTip = "CodePage = x-IA5"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control600 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control600() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Western European (ISO)"

        ctrl.Value = "iso-8859-1"

        ctrl.ToolTip = "CodePage = iso-8859-1"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control601 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control601() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Western European (Mac)"

        ctrl.Value = "macintosh"

        ctrl.ToolTip = "CodePage = macintosh"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control602 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control602() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Western European (Windows)"

        ctrl.Value = "Windows-1252"

        ctrl.ToolTip = "CodePage = Windows-1252"
        Return ctrl
    End Function


End Class
End Namespace
