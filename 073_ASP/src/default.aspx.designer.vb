Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control52()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control53()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlADSyncAutoAddUsers() As RadioButtonList
        Dim list As New RadioButtonList()
        ADSyncAutoAddUsers = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ADSyncAutoAddUsers"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control51(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control55()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control56()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADEnabledStatus() As RadioButtonList
        Dim list As New RadioButtonList()
        SyncADEnabledStatus = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SyncADEnabledStatus"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control54(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "Delete Passwordstate Account"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Disable Passwordstate Account"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control57(ByVal items As ListItemCollection)
        Dim deleteItem As ListItem = __BuildControl__control58()
        items.Add(deleteItem)
        Dim disableItem As ListItem = __BuildControl__control59()
        items.Add(disableItem)
        Dim nothingItem As ListItem = __BuildControl__control60()
        items.Add(nothingItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADDeleteStatus() As RadioButtonList
        Dim list As New RadioButtonList()
        SyncADDeleteStatus = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SyncADDeleteStatus"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control57(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Disable the User's Account"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "Delete the User's Account"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal items As ListItemCollection)
        Dim disableItem As ListItem = __BuildControl__control62()
        items.Add(disableItem)
        Dim deleteItem As ListItem = __BuildControl__control63()
        items.Add(deleteItem)
        Dim nothingItem As ListItem = __BuildControl__control64()
        items.Add(nothingItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlADNoSecurityGroups() As RadioButtonList
        Dim list As New RadioButtonList()
        ADNoSecurityGroups = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ADNoSecurityGroups"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control61(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control65(ByVal items As RadComboBoxItemCollection)
        Dim hour00 As RadComboBoxItem = __BuildControl__control66()
        items.Add(hour00)
        Dim hour01 As RadComboBoxItem = __BuildControl__control67()
        items.Add(hour01)
        Dim hour02 As RadComboBoxItem = __BuildControl__control68()
        items.Add(hour02)
        Dim hour03 As RadComboBoxItem = __BuildControl__control69()
        items.Add(hour03)
        Dim hour04 As RadComboBoxItem = __BuildControl__control70()
        items.Add(hour04)
        Dim hour05 As RadComboBoxItem = __BuildControl__control71()
        items.Add(hour05)
        Dim hour06 As RadComboBoxItem = __BuildControl__control72()
        items.Add(hour06)
        Dim hour07 As RadComboBoxItem = __BuildControl__control73()
        items.Add(hour07)
        Dim hour08 As RadComboBoxItem = __BuildControl__control74()
        items.Add(hour08)
        Dim hour09 As RadComboBoxItem = __BuildControl__control75()
        items.Add(hour09)
        Dim hour10 As RadComboBoxItem = __BuildControl__control76()
        items.Add(hour10)
        Dim hour11 As RadComboBoxItem = __BuildControl__control77()
        items.Add(hour11)
        Dim hour12 As RadComboBoxItem = __BuildControl__control78()
        items.Add(hour12)
        Dim hour13 As RadComboBoxItem = __BuildControl__control79()
        items.Add(hour13)
        Dim hour14 As RadComboBoxItem = __BuildControl__control80()
        items.Add(hour14)
        Dim hour15 As RadComboBoxItem = __BuildControl__control81()
        items.Add(hour15)
        Dim hour16 As RadComboBoxItem = __BuildControl__control82()
        items.Add(hour16)
        Dim hour17 As RadComboBoxItem = __BuildControl__control83()
        items.Add(hour17)
        Dim hour18 As RadComboBoxItem = __BuildControl__control84()
        items.Add(hour18)
        Dim hour19 As RadComboBoxItem = __BuildControl__control85()
        items.Add(hour19)
        Dim hour20 As RadComboBoxItem = __BuildControl__control86()
        items.Add(hour20)
        Dim hour21 As RadComboBoxItem = __BuildControl__control87()
        items.Add(hour21)
        Dim hour22 As RadComboBoxItem = __BuildControl__control88()
        items.Add(hour22)
        Dim hour23 As RadComboBoxItem = __BuildControl__control89()
        items.Add(hour23)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAD_HourRadComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        AD_HourRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_HourRadComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(45.0R, UnitType.Pixel)
        __BuildControl__control65(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control90(ByVal items As RadComboBoxItemCollection)
        Dim minute00 As RadComboBoxItem = __BuildControl__control91()
        items.Add(minute00)
        Dim minute05 As RadComboBoxItem = __BuildControl__control92()
        items.Add(minute05)
        Dim minute10 As RadComboBoxItem = __BuildControl__control93()
        items.Add(minute10)
        Dim minute15 As RadComboBoxItem = __BuildControl__control94()
        items.Add(minute15)
        Dim minute20 As RadComboBoxItem = __BuildControl__control95()
        items.Add(minute20)
        Dim minute25 As RadComboBoxItem = __BuildControl__control96()
        items.Add(minute25)
        Dim minute30 As RadComboBoxItem = __BuildControl__control97()
        items.Add(minute30)
        Dim minute35 As RadComboBoxItem = __BuildControl__control98()
        items.Add(minute35)
        Dim minute40 As RadComboBoxItem = __BuildControl__control99()
        items.Add(minute40)
        Dim minute45 As RadComboBoxItem = __BuildControl__control100()
        items.Add(minute45)
        Dim minute50 As RadComboBoxItem = __BuildControl__control101()
        items.Add(minute50)
        Dim minute55 As RadComboBoxItem = __BuildControl__control102()
        items.Add(minute55)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAD_MinuteRadComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        AD_MinuteRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_MinuteRadComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(45.0R, UnitType.Pixel)
        __BuildControl__control90(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Once a day only"
        item.Value = "0"
        Return item
    End Function

End Class
End Namespace
