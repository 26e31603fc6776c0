Option Strict On
Option Explicit On

Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPrivatePasswordLists() As RadioButtonList
        Dim list As New RadioButtonList()
        ExportPrivatePasswordLists = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ExportPrivatePasswordLists"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control454(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control458() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control459() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control457(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control458()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control459()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportSharedPasswordLists() As RadioButtonList
        Dim list As New RadioButtonList()
        ExportSharedPasswordLists = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ExportSharedPasswordLists"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control457(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control461() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control463() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control465() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Mac)"
        item.Value = "x-mac-arabic"
        item.ToolTip = "CodePage = x-mac-arabic"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control467() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Windows)"
        item.Value = "windows-1256"
        item.ToolTip = "CodePage = windows-1256"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control468() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (DOS)"
        item.Value = "ibm775"
        item.ToolTip = "CodePage = ibm775"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (ISO)"
        item.Value = "iso-8859-4"
        item.ToolTip = "CodePage = iso-8859-4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        item.Value = "windows-1257"
        item.ToolTip = "CodePage = windows-1257"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control471() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (DOS)"
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        item.ToolTip = "CodePage = iso-8859-2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control473() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control475() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control476() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control477() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control478() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control479() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control480() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control481() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control482() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control483() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control484() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Eten)"
        item.Value = "x-Chinese-Eten"
        item.ToolTip = "CodePage = x-Chinese-Eten"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control485() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Mac)"
        item.Value = "x-mac-chinesetrad"
        item.ToolTip = "CodePage = x-mac-chinesetrad"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control486() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Croatian (Mac)"
        item.Value = "x-mac-croatian"
        item.ToolTip = "CodePage = x-mac-croatian"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control487() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (DOS)"
        item.Value = "cp866"
        item.ToolTip = "CodePage = cp866"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control488() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (ISO)"
        item.Value = "iso-8859-5"
        item.ToolTip = "CodePage = iso-8859-5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control489() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-R)"
        item.Value = "koi8-r"
        item.ToolTip = "CodePage = koi8-r"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-U)"
        item.Value = "koi8-u"
        item.ToolTip = "CodePage = koi8-u"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control491() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Mac)"
        item.Value = "x-mac-cyrillic"
        item.ToolTip = "CodePage = x-mac-cyrillic"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control492() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Windows)"
        item.Value = "windows-1251"
        item.ToolTip = "CodePage = windows-1251"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Estonian (ISO)"
        item.Value = "iso-8859-13"
        item.ToolTip = "CodePage = iso-8859-13"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control494() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Europa"
        item.Value = "x-Europa"
        item.ToolTip = "CodePage = x-Europa"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "French Canadian (DOS)"
        item.Value = "IBM863"
        item.ToolTip = "CodePage = IBM863"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control496() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "German (IA5)"
        item.Value = "x-IA5-German"
        item.ToolTip = "CodePage = x-IA5-German"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control497() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (DOS)"
        item.Value = "ibm737"
        item.ToolTip = "CodePage = ibm737"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control498() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (ISO)"
        item.Value = "iso-8859-7"
        item.ToolTip = "CodePage = iso-8859-7"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control499() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Mac)"
        item.Value = "x-mac-greek"
        item.ToolTip = "CodePage = x-mac-greek"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control500() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Windows)"
        item.Value = "windows-1253"
        item.ToolTip = "CodePage = windows-1253"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control501() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek, Modern (DOS)"
        item.Value = "ibm869"
        item.ToolTip = "CodePage = ibm869"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control502() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (DOS)"
        item.Value = "DOS-862"
        item.ToolTip = "CodePage = DOS-862"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control503() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (ISO-Logical)"
        item.Value = "iso-8859-8-I"
        item.ToolTip = "CodePage = iso-8859-8-I"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control504() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (ISO-Visual)"
        item.Value = "iso-8859-8"
        item.ToolTip = "CodePage = iso-8859-8"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control505() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (Mac)"
        item.Value = "x-mac-hebrew"
        item.ToolTip = "CodePage = x-mac-hebrew"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control506() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (Windows)"
        item.Value = "windows-1255"
        item.ToolTip = "CodePage = windows-1255"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control507() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Arabic)"
        item.Value = "IBM420"
        item.ToolTip = "CodePage = IBM420"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control508() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Cyrillic Russian)"
        item.Value = "IBM880"
        item.ToolTip = "CodePage = IBM880"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"
        item.Value = "cp1025"
        item.ToolTip = "CodePage = cp1025"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control510() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Denmark-Norway)"
        item.Value = "IBM277"
        item.ToolTip = "CodePage = IBM277"
        Return item
    End Function

End Class
End Namespace
