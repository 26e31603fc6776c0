Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control460(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control461()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control462()
        items.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control463()
        items.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control464()
        items.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control465()
        items.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control466()
        items.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control467()
        items.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control468()
        items.Add(item8)
        Dim item9 As RadComboBoxItem = __BuildControl__control469()
        items.Add(item9)
        Dim item10 As RadComboBoxItem = __BuildControl__control470()
        items.Add(item10)
        Dim item11 As RadComboBoxItem = __BuildControl__control471()
        items.Add(item11)
        Dim item12 As RadComboBoxItem = __BuildControl__control472()
        items.Add(item12)
        Dim item13 As RadComboBoxItem = __BuildControl__control473()
        items.Add(item13)
        Dim item14 As RadComboBoxItem = __BuildControl__control474()
        items.Add(item14)
        Dim item15 As RadComboBoxItem = __BuildControl__control475()
        items.Add(item15)
        Dim item16 As RadComboBoxItem = __BuildControl__control476()
        items.Add(item16)
        Dim item17 As RadComboBoxItem = __BuildControl__control477()
        items.Add(item17)
        Dim item18 As RadComboBoxItem = __BuildControl__control478()
        items.Add(item18)
        Dim item19 As RadComboBoxItem = __BuildControl__control479()
        items.Add(item19)
        Dim item20 As RadComboBoxItem = __BuildControl__control480()
        items.Add(item20)
        Dim item21 As RadComboBoxItem = __BuildControl__control481()
        items.Add(item21)
        Dim item22 As RadComboBoxItem = __BuildControl__control482()
        items.Add(item22)
        Dim item23 As RadComboBoxItem = __BuildControl__control483()
        items.Add(item23)
        Dim item24 As RadComboBoxItem = __BuildControl__control484()
        items.Add(item24)
        Dim item25 As RadComboBoxItem = __BuildControl__control485()
        items.Add(item25)
        Dim item26 As RadComboBoxItem = __BuildControl__control486()
        items.Add(item26)
        Dim item27 As RadComboBoxItem = __BuildControl__control487()
        items.Add(item27)
        Dim item28 As RadComboBoxItem = __BuildControl__control488()
        items.Add(item28)
        Dim item29 As RadComboBoxItem = __BuildControl__control489()
        items.Add(item29)
        Dim item30 As RadComboBoxItem = __BuildControl__control490()
        items.Add(item30)
        Dim item31 As RadComboBoxItem = __BuildControl__control491()
        items.Add(item31)
        Dim item32 As RadComboBoxItem = __BuildControl__control492()
        items.Add(item32)
        Dim item33 As RadComboBoxItem = __BuildControl__control493()
        items.Add(item33)
        Dim item34 As RadComboBoxItem = __BuildControl__control494()
        items.Add(item34)
        Dim item35 As RadComboBoxItem = __BuildControl__control495()
        items.Add(item35)
        Dim item36 As RadComboBoxItem = __BuildControl__control496()
        items.Add(item36)
        Dim item37 As RadComboBoxItem = __BuildControl__control497()
        items.Add(item37)
        Dim item38 As RadComboBoxItem = __BuildControl__control498()
        items.Add(item38)
        Dim item39 As RadComboBoxItem = __BuildControl__control499()
        items.Add(item39)
        Dim item40 As RadComboBoxItem = __BuildControl__control500()
        items.Add(item40)
        Dim item41 As RadComboBoxItem = __BuildControl__control501()
        items.Add(item41)
        Dim item42 As RadComboBoxItem = __BuildControl__control502()
        items.Add(item42)
        Dim item43 As RadComboBoxItem = __BuildControl__control503()
        items.Add(item43)
        Dim item44 As RadComboBoxItem = __BuildControl__control504()
        items.Add(item44)
        Dim item45 As RadComboBoxItem = __BuildControl__control505()
        items.Add(item45)
        Dim item46 As RadComboBoxItem = __BuildControl__control506()
        items.Add(item46)
        Dim item47 As RadComboBoxItem = __BuildControl__control507()
        items.Add(item47)
        Dim item48 As RadComboBoxItem = __BuildControl__control508()
        items.Add(item48)
        Dim item49 As RadComboBoxItem = __BuildControl__control509()
        items.Add(item49)
        Dim item50 As RadComboBoxItem = __BuildControl__control510()
        items.Add(item50)
        Dim item51 As RadComboBoxItem = __BuildControl__control511()
        items.Add(item51)
        Dim item52 As RadComboBoxItem = __BuildControl__control512()
        items.Add(item52)
        Dim item53 As RadComboBoxItem = __BuildControl__control513()
        items.Add(item53)
        Dim item54 As RadComboBoxItem = __BuildControl__control514()
        items.Add(item54)
        Dim item55 As RadComboBoxItem = __BuildControl__control515()
        items.Add(item55)
        Dim item56 As RadComboBoxItem = __BuildControl__control516()
        items.Add(item56)
        Dim item57 As RadComboBoxItem = __BuildControl__control517()
        items.Add(item57)
        Dim item58 As RadComboBoxItem = __BuildControl__control518()
        items.Add(item58)
        Dim item59 As RadComboBoxItem = __BuildControl__control519()
        items.Add(item59)
        Dim item60 As RadComboBoxItem = __BuildControl__control520()
        items.Add(item60)
        Dim item61 As RadComboBoxItem = __BuildControl__control521()
        items.Add(item61)
        Dim item62 As RadComboBoxItem = __BuildControl__control522()
        items.Add(item62)
        Dim item63 As RadComboBoxItem = __BuildControl__control523()
        items.Add(item63)
        Dim item64 As RadComboBoxItem = __BuildControl__control524()
        items.Add(item64)
        Dim item65 As RadComboBoxItem = __BuildControl__control525()
        items.Add(item65)
        Dim item66 As RadComboBoxItem = __BuildControl__control526()
        items.Add(item66)
        Dim item67 As RadComboBoxItem = __BuildControl__control527()
        items.Add(item67)
        Dim item68 As RadComboBoxItem = __BuildControl__control528()
        items.Add(item68)
        Dim item69 As RadComboBoxItem = __BuildControl__control529()
        items.Add(item69)
        Dim item70 As RadComboBoxItem = __BuildControl__control530()
        items.Add(item70)
        Dim item71 As RadComboBoxItem = __BuildControl__control531()
        items.Add(item71)
        Dim item72 As RadComboBoxItem = __BuildControl__control532()
        items.Add(item72)
        Dim item73 As RadComboBoxItem = __BuildControl__control533()
        items.Add(item73)
        Dim item74 As RadComboBoxItem = __BuildControl__control534()
        items.Add(item74)
        Dim item75 As RadComboBoxItem = __BuildControl__control535()
        items.Add(item75)
        Dim item76 As RadComboBoxItem = __BuildControl__control536()
        items.Add(item76)
        Dim item77 As RadComboBoxItem = __BuildControl__control537()
        items.Add(item77)
        Dim item78 As RadComboBoxItem = __BuildControl__control538()
        items.Add(item78)
        Dim item79 As RadComboBoxItem = __BuildControl__control539()
        items.Add(item79)
        Dim item80 As RadComboBoxItem = __BuildControl__control540()
        items.Add(item80)
        Dim item81 As RadComboBoxItem = __BuildControl__control541()
        items.Add(item81)
        Dim item82 As RadComboBoxItem = __BuildControl__control542()
        items.Add(item82)
        Dim item83 As RadComboBoxItem = __BuildControl__control543()
        items.Add(item83)
        Dim item84 As RadComboBoxItem = __BuildControl__control544()
        items.Add(item84)
        Dim item85 As RadComboBoxItem = __BuildControl__control545()
        items.Add(item85)
        Dim item86 As RadComboBoxItem = __BuildControl__control546()
        items.Add(item86)
        Dim item87 As RadComboBoxItem = __BuildControl__control547()
        items.Add(item87)
        Dim item88 As RadComboBoxItem = __BuildControl__control548()
        items.Add(item88)
        Dim item89 As RadComboBoxItem = __BuildControl__control549()
        items.Add(item89)
        Dim item90 As RadComboBoxItem = __BuildControl__control550()
        items.Add(item90)
        Dim item91 As RadComboBoxItem = __BuildControl__control551()
        items.Add(item91)
        Dim item92 As RadComboBoxItem = __BuildControl__control552()
        items.Add(item92)
        Dim item93 As RadComboBoxItem = __BuildControl__control553()
        items.Add(item93)
        Dim item94 As RadComboBoxItem = __BuildControl__control554()
        items.Add(item94)
        Dim item95 As RadComboBoxItem = __BuildControl__control555()
        items.Add(item95)
        Dim item96 As RadComboBoxItem = __BuildControl__control556()
        items.Add(item96)
        Dim item97 As RadComboBoxItem = __BuildControl__control557()
        items.Add(item97)
        Dim item98 As RadComboBoxItem = __BuildControl__control558()
        items.Add(item98)
        Dim item99 As RadComboBoxItem = __BuildControl__control559()
        items.Add(item99)
        Dim item100 As RadComboBoxItem = __BuildControl__control560()
        items.Add(item100)
        Dim item101 As RadComboBoxItem = __BuildControl__control561()
        items.Add(item101)
        Dim item102 As RadComboBoxItem = __BuildControl__control562()
        items.Add(item102)
        Dim item103 As RadComboBoxItem = __BuildControl__control563()
        items.Add(item103)
        Dim item104 As RadComboBoxItem = __BuildControl__control564()
        items.Add(item104)
        Dim item105 As RadComboBoxItem = __BuildControl__control565()
        items.Add(item105)
        Dim item106 As RadComboBoxItem = __BuildControl__control566()
        items.Add(item106)
        Dim item107 As RadComboBoxItem = __BuildControl__control567()
        items.Add(item107)
        Dim item108 As RadComboBoxItem = __BuildControl__control568()
        items.Add(item108)
        Dim item109 As RadComboBoxItem = __BuildControl__control569()
        items.Add(item109)
        Dim item110 As RadComboBoxItem = __BuildControl__control570()
        items.Add(item110)
        Dim item111 As RadComboBoxItem = __BuildControl__control571()
        items.Add(item111)
        Dim item112 As RadComboBoxItem = __BuildControl__control572()
        items.Add(item112)
        Dim item113 As RadComboBoxItem = __BuildControl__control573()
        items.Add(item113)
        Dim item114 As RadComboBoxItem = __BuildControl__control574()
        items.Add(item114)
        Dim item115 As RadComboBoxItem = __BuildControl__control575()
        items.Add(item115)
        Dim item116 As RadComboBoxItem = __BuildControl__control576()
        items.Add(item116)
        Dim item117 As RadComboBoxItem = __BuildControl__control577()
        items.Add(item117)
        Dim item118 As RadComboBoxItem = __BuildControl__control578()
        items.Add(item118)
        Dim item119 As RadComboBoxItem = __BuildControl__control579()
        items.Add(item119)
        Dim item120 As RadComboBoxItem = __BuildControl__control580()
        items.Add(item120)
        Dim item121 As RadComboBoxItem = __BuildControl__control581()
        items.Add(item121)
        Dim item122 As RadComboBoxItem = __BuildControl__control582()
        items.Add(item122)
        Dim item123 As RadComboBoxItem = __BuildControl__control583()
        items.Add(item123)
        Dim item124 As RadComboBoxItem = __BuildControl__control584()
        items.Add(item124)
        Dim item125 As RadComboBoxItem = __BuildControl__control585()
        items.Add(item125)
        Dim item126 As RadComboBoxItem = __BuildControl__control586()
        items.Add(item126)
        Dim item127 As RadComboBoxItem = __BuildControl__control587()
        items.Add(item127)
        Dim item128 As RadComboBoxItem = __BuildControl__control588()
        items.Add(item128)
        Dim item129 As RadComboBoxItem = __BuildControl__control589()
        items.Add(item129)
        Dim item130 As RadComboBoxItem = __BuildControl__control590()
        items.Add(item130)
        Dim item131 As RadComboBoxItem = __BuildControl__control591()
        items.Add(item131)
        Dim item132 As RadComboBoxItem = __BuildControl__control592()
        items.Add(item132)
        Dim item133 As RadComboBoxItem = __BuildControl__control593()
        items.Add(item133)
        Dim item134 As RadComboBoxItem = __BuildControl__control594()
        items.Add(item134)
        Dim item135 As RadComboBoxItem = __BuildControl__control595()
        items.Add(item135)
        Dim item136 As RadComboBoxItem = __BuildControl__control596()
        items.Add(item136)
        Dim item137 As RadComboBoxItem = __BuildControl__control597()
        items.Add(item137)
        Dim item138 As RadComboBoxItem = __BuildControl__control598()
        items.Add(item138)
        Dim item139 As RadComboBoxItem = __BuildControl__control599()
        items.Add(item139)
        Dim item140 As RadComboBoxItem = __BuildControl__control600()
        items.Add(item140)
        Dim item141 As RadComboBoxItem = __BuildControl__control601()
        items.Add(item141)
        Dim item142 As RadComboBoxItem = __BuildControl__control602()
        items.Add(item142)
    End Sub

    '''<summary>
    '''CodePage control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCodePage() As RadComboBox
        Dim ctrl As New RadComboBox()
        CodePage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CodePage"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(420.0R, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control460(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Add Passwords"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Edit Passwords"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control606() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Delete Passwords"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control603(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control604()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control605()
        items.Add(item2)
        Dim item3 As ListItem = __BuildControl__control606()
        items.Add(item3)
    End Sub

    '''<summary>
    '''ModifyPermission control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlModifyPermission() As CheckBoxList
        Dim ctrl As New CheckBoxList()
        ModifyPermission = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ModifyPermission"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControl__control603(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control608() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control609() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control607(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control608()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control609()
        items.Add(item2)
    End Sub

    '''<summary>
    '''AddCreatorToTemplatePermissions control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddCreatorToTemplatePermissions() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AddCreatorToTemplatePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddCreatorToTemplatePermissions"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control607(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control611() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control612() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control610(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control611()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control612()
        items.Add(item2)
    End Sub

    '''<summary>
    '''PreventSecAdminPLPermissions control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventSecAdminPLPermissions() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        PreventSecAdminPLPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventSecAdminPLPermissions"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control610(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control614() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Password List Name"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control615() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Description"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control613(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control614()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control615()
        items.Add(item2)
    End Sub

    '''<summary>
    '''CopyTemplateFields control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyTemplateFields() As CheckBoxList
        Dim ctrl As New CheckBoxList()
        CopyTemplateFields = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyTemplateFields"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControl__control613(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control617() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control618() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control616(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control617()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control618()
        items.Add(item2)
    End Sub

    '''<summary>
    '''AllowImageChangeLinkingTemplate control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowImageChangeLinkingTemplate() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AllowImageChangeLinkingTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowImageChangeLinkingTemplate"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control616(ctrl.Items)
        Return ctrl
    End Function

    '''<summary>
    '''Image8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image8"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "If you select No for this option, the users can only copy/move/link to Password Lists they have Modify or Admin rights to"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control620() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control621() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control619(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control620()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control621()
        items.Add(item2)
    End Sub

    '''<summary>
    '''CopyMoveForViewAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveForViewAccess() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        CopyMoveForViewAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyMoveForViewAccess"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control619(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control623() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control624() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control622(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control623()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control624()
        items.Add(item2)
    End Sub

    '''<summary>
    '''CopyMoveViewAllLists control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveViewAllLists() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        CopyMoveViewAllLists = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyMoveViewAllLists"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control622(ctrl.Items)
        Return ctrl
    End Function

    '''<summary>
    '''Image4 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image4"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "This only applies to the main interface that regular users have access to, and does not affect Security Administrators whilst working in the 'Administration' area"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control626() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control627() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control625(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control626()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control627()
        items.Add(item2)
    End Sub

    '''<summary>
    '''RestrictUserSearchToCommonGroups control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRestrictUserSearchToCommonGroups() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        RestrictUserSearchToCommonGroups = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestrictUserSearchToCommonGroups"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control625(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control629() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control630() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control628(ByVal items As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control629()
        items.Add(item1)
        Dim item2 As ListItem = __BuildControl__control630()
        items.Add(item2)
    End Sub

    '''<summary>
    '''OverrideNewSharedPasswordListSettings control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOverrideNewSharedPasswordListSettings() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        OverrideNewSharedPasswordListSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OverrideNewSharedPasswordListSettings"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control628(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control632() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function
End Class
End Namespace
