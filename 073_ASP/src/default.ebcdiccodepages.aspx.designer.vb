Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control511 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control511() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Denmark-Norway-Euro)"
        ctrl.Value = "IBM01142"
        ctrl.ToolTip = "CodePage = IBM01142"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control512 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control512() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Finland-Sweden)"
        ctrl.Value = "IBM278"
        ctrl.ToolTip = "CodePage = IBM278"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control513 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control513() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Finland-Sweden-Euro)"
        ctrl.Value = "IBM01143"
        ctrl.ToolTip = "CodePage = IBM01143"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control514 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control514() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (France)"
        ctrl.Value = "IBM297"
        ctrl.ToolTip = "CodePage = IBM297"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control515 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control515() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (France-Euro)"
        ctrl.Value = "IBM01147"
        ctrl.ToolTip = "CodePage = IBM01147"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control516 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control516() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Germany)"
        ctrl.Value = "IBM273"
        ctrl.ToolTip = "CodePage = IBM273"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control517 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control517() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Germany-Euro)"
        ctrl.Value = "IBM01141"
        ctrl.ToolTip = "CodePage = IBM01141"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control518 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control518() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Greek Modern)"
        ctrl.Value = "cp875"
        ctrl.ToolTip = "CodePage = cp875"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control519 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control519() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Greek)"
        ctrl.Value = "IBM423"
        ctrl.ToolTip = "CodePage = IBM423"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control520 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control520() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Hebrew)"
        ctrl.Value = "IBM424"
        ctrl.ToolTip = "CodePage = IBM424"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control521 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control521() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Icelandic)"
        ctrl.Value = "IBM871"
        ctrl.ToolTip = "CodePage = IBM871"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control522 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control522() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Icelandic-Euro)"
        ctrl.Value = "IBM01149"
        ctrl.ToolTip = "CodePage = IBM01149"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control523 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control523() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (International)"
        ctrl.Value = "IBM500"
        ctrl.ToolTip = "CodePage = IBM500"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control524 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control524() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (International-Euro)"
        ctrl.Value = "IBM01148"
        ctrl.ToolTip = "CodePage = IBM01148"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control525 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control525() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Italy)"
        ctrl.Value = "IBM280"
        ctrl.ToolTip = "CodePage = IBM280"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control526 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control526() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Italy-Euro)"
        ctrl.Value = "IBM01144"
        ctrl.ToolTip = "CodePage = IBM01144"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control527 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control527() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Japanese katakana)"
        ctrl.Value = "IBM290"
        ctrl.ToolTip = "CodePage = IBM290"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control528 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control528() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Korean Extended)"
        ctrl.Value = "x-EBCDIC-KoreanExtended"
        ctrl.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control529 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control529() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Multilingual Latin-2)"
        ctrl.Value = "IBM870"
        ctrl.ToolTip = "CodePage = IBM870"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control530 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control530() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Spain)"
        ctrl.Value = "IBM284"
        ctrl.ToolTip = "CodePage = IBM284"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control531 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control531() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Spain-Euro)"
        ctrl.Value = "IBM01145"
        ctrl.ToolTip = "CodePage = IBM01145"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control532 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control532() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Thai)"
        ctrl.Value = "IBM-Thai"
        ctrl.ToolTip = "CodePage = IBM-Thai"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control533 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control533() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Turkish Latin-5)"
        ctrl.Value = "IBM1026"
        ctrl.ToolTip = "CodePage = IBM1026"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control534 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control534() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Turkish)"
        ctrl.Value = "IBM905"
        ctrl.ToolTip = "CodePage = IBM905"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control535 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control535() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (UK)"
        ctrl.Value = "IBM285"
        ctrl.ToolTip = "CodePage = IBM285"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control536 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control536() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (UK-Euro)"
        ctrl.Value = "IBM01146"
        ctrl.ToolTip = "CodePage = IBM01146"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control537 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control537() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (US-Canada)"
        ctrl.Value = "IBM037"
        ctrl.ToolTip = "CodePage = IBM037"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control538 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control538() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (US-Canada-Euro)"
        ctrl.Value = "IBM01140"
        ctrl.ToolTip = "CodePage = IBM01140"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control539 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control539() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM Latin-1"
        ctrl.Value = "IBM01047"
        ctrl.ToolTip = "CodePage = IBM01047"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control540 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control540() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM Latin-1"
        ctrl.Value = "IBM00924"
        ctrl.ToolTip = "CodePage = IBM00924"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control541 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control541() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ctrl.Value = "ibm861"
        ctrl.ToolTip = "CodePage = ibm861"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control542 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control542() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM5550 Taiwan"
        ctrl.Value = "x-cp20003"
        ctrl.ToolTip = "CodePage = x-cp20003"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control543 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control543() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ctrl.Value = "ibm861"
        ctrl.ToolTip = "CodePage = ibm861"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control544 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control544() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (Mac)"
        ctrl.Value = "x-mac-icelandic"
        ctrl.ToolTip = "CodePage = x-mac-icelandic"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control545 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control545() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Assamese"
        ctrl.Value = "x-iscii-as"
        ctrl.ToolTip = "CodePage = x-iscii-as"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control546 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control546() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Bengali"
        ctrl.Value = "x-iscii-be"
        ctrl.ToolTip = "CodePage = x-iscii-be"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control547 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control547() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Devanagari"
        ctrl.Value = "x-iscii-de"
        ctrl.ToolTip = "CodePage = x-iscii-de"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control548 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control548() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Gujarati"
        ctrl.Value = "x-iscii-gu"
        ctrl.ToolTip = "CodePage = x-iscii-gu"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control549 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control549() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Kannada"
        ctrl.Value = "x-iscii-ka"
        ctrl.ToolTip = "CodePage = x-iscii-ka"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control550 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control550() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Malayalam"
        ctrl.Value = "x-iscii-ma"
        ctrl.ToolTip = "CodePage = x-iscii-ma"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control551 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control551() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Oriya"
        ctrl.Value = "x-iscii-or"
        ctrl.ToolTip = "CodePage = x-iscii-or"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control552 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control552() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Punjabi"
        ctrl.Value = "x-iscii-pa"
        ctrl.ToolTip = "CodePage = x-iscii-pa"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control553 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control553() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Tamil"
        ctrl.Value = "x-iscii-ta"
        ctrl.ToolTip = "CodePage = x-iscii-ta"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control554 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control554() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Telugu"
        ctrl.Value = "x-iscii-te"
        ctrl.ToolTip = "CodePage = x-iscii-te"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control555 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control555() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISO-6937"
        ctrl.Value = "x-cp20269"
        ctrl.ToolTip = "CodePage = x-cp20269"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control556 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control556() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (EUC)"
        ctrl.Value = "euc-jp"
        ctrl.ToolTip = "CodePage = euc-jp"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control557 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control557() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS 0208-1990 and 0212-1990)"
        ctrl.Value = "EUC-JP"
        ctrl.ToolTip = "CodePage = EUC-JP"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control558 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control558() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS)"
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control559 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control559() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control560 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control560() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana)"
        ctrl.Value = "csISO2022JP"
        ctrl.ToolTip = "CodePage = csISO2022JP"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control561 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control561() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Mac)"
        ctrl.Value = "x-mac-japanese"
        ctrl.ToolTip = "CodePage = x-mac-japanese"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control562 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control562() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Shift-JIS)"
        ctrl.Value = "shift_jis"
        ctrl.ToolTip = "CodePage = shift_jis"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control563 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control563() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean"
        ctrl.Value = "ks_c_5601-1987"
        ctrl.ToolTip = "CodePage = ks_c_5601-1987"
        Return ctrl
    End Function

End Class
End Namespace
