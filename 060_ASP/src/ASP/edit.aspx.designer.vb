Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Public Class passwords_hosts_edit_aspx
    Inherits Global.passwords_hosts_edit

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/hosts/edit.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/passwords/hosts/edit.aspx"
            dependencies(1) = "~/passwords/hosts/edit.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim ctrl As New RadCodeBlock()
        RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 0, 1102, True)
        __w.Write(HostTypes.ClientID)
        __w.Write(""");" & vbCrLf & vbCrLf & "             if (combo.get_selectedItem().get_value() == 'Windows') {" & vbCrLf & "                 $('#")
        __w.Write(RemoteConnectionType.ClientID)
        __w.Write("').find(""input[value='RDP']"").attr(""checked"", ""checked"");" & vbCrLf & "                $('#RemoteConnectionPortNumber').val('3389');" & vbCrLf & "            }" & vbCrLf & "            else {" & vbCrLf & "                $('#")
        __w.Write(RemoteConnectionType.ClientID)
        __w.Write("').find(""input[value='SSH']"").attr(""checked"", ""checked"");" & vbCrLf & "                $('#RemoteConnectionPortNumber').val('22');" & vbCrLf & "            }" & vbCrLf & "        }" & vbCrLf & "    </script>" & vbCrLf & "    ")
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link As HtmlLink = __BuildControl__control2()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControl__control3())
        parser.AddParsedSubObject(__BuildControllitHead())
        parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim ctrl As New RadScriptManager()
        RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ctrl As New RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-hosts-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotificationImage() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        NotificationImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotificationImage"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 5px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotification() As Label
        Dim ctrl As New Label()
        Notification = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Notification"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Host Details"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As RadTabCollection)
        __ctrl.Add(__BuildControl__control5())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim ctrl As New RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = TabStripOrientation.HorizontalTop
        ctrl.Width = New Unit(792.0R, UnitType.Pixel)
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        __BuildControl__control4(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim ctrl As New Label()
        Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "Host Name:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostName() As TextBox
        Dim ctrl As New TextBox()
        HostName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostName"
        ctrl.Width = New Unit(550.0R, UnitType.Pixel)
        ctrl.MaxLength = 200
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Label
        Dim ctrl As New Label()
        Label10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label10"
        ctrl.Text = "Tag:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTag() As TextBox
        Dim ctrl As New TextBox()
        Tag = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Tag"
        ctrl.Width = New Unit(550.0R, UnitType.Pixel)
        ctrl.MaxLength = 1000
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As New Label()
        Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Host Type:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostTypes() As RadComboBox
        Dim ctrl As New RadComboBox()
        HostTypes = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostTypes"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(555.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.Filter = RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        ctrl.OnClientSelectedIndexChanged = "hostTypeChanged"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim ctrl As New Label()
        Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Operating System:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOperatingSystems() As RadComboBox
        Dim ctrl As New RadComboBox()
        OperatingSystems = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OperatingSystems"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(555.0R, UnitType.Pixel)
        ctrl.AutoPostBack = False
        ctrl.Filter = RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Label
        Dim ctrl As New Label()
        Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Database Server Type:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As ListItem
        Dim item As New ListItem()
        item.Value = "MSSQL"
        item.Text = "SQL Server"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As ListItem
        Dim item As New ListItem()
        item.Value = "MySQL"
        item.Text = "MySQL Server"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As ListItem
        Dim item As New ListItem()
        item.Value = "Oracle"
        item.Text = "Oracle Server"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control7())
        __ctrl.Add(__BuildControl__control8())
        __ctrl.Add(__BuildControl__control9())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseServerType() As CheckBoxList
        Dim ctrl As New CheckBoxList()
        DatabaseServerType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DatabaseServerType"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        __BuildControl__control6(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim ctrl As New Label()
        Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Text = "Database Instance:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSQLInstanceName() As TextBox
        Dim ctrl As New TextBox()
        SQLInstanceName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SQLInstanceName"
        ctrl.Width = New Unit(550.0R, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As New Label()
        Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Database Port Number:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabasePortNumber() As TextBox
        Dim ctrl As New TextBox()
        DatabasePortNumber = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DatabasePortNumber"
        ctrl.Width = New Unit(550.0R, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel11() As Label
        Dim ctrl As New Label()
        Label11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label11"
        ctrl.Text = "Host Heartbeat:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control11())
        __ctrl.Add(__BuildControl__control12())
        __ctrl.Add(__BuildControl__control13())
        __ctrl.Add(__BuildControl__control14())
        __ctrl.Add(__BuildControl__control15())
        __ctrl.Add(__BuildControl__control16())
        __ctrl.Add(__BuildControl__control17())
        __ctrl.Add(__BuildControl__control18())
        __ctrl.Add(__BuildControl__control19())
        __ctrl.Add(__BuildControl__control20())
        __ctrl.Add(__BuildControl__control21())
        __ctrl.Add(__BuildControl__control22())
        __ctrl.Add(__BuildControl__control23())
        __ctrl.Add(__BuildControl__control24())
        __ctrl.Add(__BuildControl__control25())
        __ctrl.Add(__BuildControl__control26())
        __ctrl.Add(__BuildControl__control27())
        __ctrl.Add(__BuildControl__control28())
        __ctrl.Add(__BuildControl__control29())
        __ctrl.Add(__BuildControl__control30())
        __ctrl.Add(__BuildControl__control31())
        __ctrl.Add(__BuildControl__control32())
        __ctrl.Add(__BuildControl__control33())
        __ctrl.Add(__BuildControl__control34())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHeartbeatHour() As RadComboBox
        Dim ctrl As New RadComboBox()
        HeartbeatHour = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HeartbeatHour"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(45.0R, UnitType.Pixel)
        ctrl.DropDownWidth = New Unit(280.0R, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(200.0R, UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        __BuildControl__control10(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "24"
        item.Value = "24"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "26"
        item.Value = "26"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "27"
        item.Value = "27"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "28"
        item.Value = "28"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "29"
        item.Value = "29"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "31"
        item.Value = "31"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "32"
        item.Value = "32"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "33"
        item.Value = "33"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "34"
        item.Value = "34"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "36"
        item.Value = "36"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "37"
        item.Value = "37"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "38"
        item.Value = "38"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "39"
        item.Value = "39"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "41"
        item.Value = "41"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "42"
        item.Value = "42"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "43"
        item.Value = "43"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "44"
        item.Value = "44"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "46"
        item.Value = "46"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "47"
        item.Value = "47"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "48"
        item.Value = "48"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "49"
        item.Value = "49"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "51"
        item.Value = "51"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "52"
        item.Value = "52"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "53"
        item.Value = "53"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "54"
        item.Value = "54"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "56"
        item.Value = "56"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "57"
        item.Value = "57"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "58"
        item.Value = "58"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "59"
        item.Value = "59"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control36())
        __ctrl.Add(__BuildControl__control37())
        __ctrl.Add(__BuildControl__control38())
        __ctrl.Add(__BuildControl__control39())
        __ctrl.Add(__BuildControl__control40())
        __ctrl.Add(__BuildControl__control41())
        __ctrl.Add(__BuildControl__control42())
        __ctrl.Add(__BuildControl__control43())
        __ctrl.Add(__BuildControl__control44())
        __ctrl.Add(__BuildControl__control45())
        __ctrl.Add(__BuildControl__control46())
        __ctrl.Add(__BuildControl__control47())
        __ctrl.Add(__BuildControl__control48())
        __ctrl.Add(__BuildControl__control49())
        __ctrl.Add(__BuildControl__control50())
        __ctrl.Add(__BuildControl__control51())
        __ctrl.Add(__BuildControl__control52())
        __ctrl.Add(__BuildControl__control53())
        __ctrl.Add(__BuildControl__control54())
        __ctrl.Add(__BuildControl__control55())
        __ctrl.Add(__BuildControl__control56())
        __ctrl.Add(__BuildControl__control57())
        __ctrl.Add(__BuildControl__control58())
        __ctrl.Add(__BuildControl__control59())
        __ctrl.Add(__BuildControl__control60())
        __ctrl.Add(__BuildControl__control61())
        __ctrl.Add(__BuildControl__control62())
        __ctrl.Add(__BuildControl__control63())
        __ctrl.Add(__BuildControl__control64())
        __ctrl.Add(__BuildControl__control65())
        __ctrl.Add(__BuildControl__control66())
        __ctrl.Add(__BuildControl__control67())
        __ctrl.Add(__BuildControl__control68())
        __ctrl.Add(__BuildControl__control69())
        __ctrl.Add(__BuildControl__control70())
        __ctrl.Add(__BuildControl__control71())
        __ctrl.Add(__BuildControl__control72())
        __ctrl.Add(__BuildControl__control73())
        __ctrl.Add(__BuildControl__control74())
        __ctrl.Add(__BuildControl__control75())
        __ctrl.Add(__BuildControl__control76())
        __ctrl.Add(__BuildControl__control77())
        __ctrl.Add(__BuildControl__control78())
        __ctrl.Add(__BuildControl__control79())
        __ctrl.Add(__BuildControl__control80())
        __ctrl.Add(__BuildControl__control81())
        __ctrl.Add(__BuildControl__control82())
        __ctrl.Add(__BuildControl__control83())
        __ctrl.Add(__BuildControl__control84())
        __ctrl.Add(__BuildControl__control85())
        __ctrl.Add(__BuildControl__control86())
        __ctrl.Add(__BuildControl__control87())
        __ctrl.Add(__BuildControl__control88())
        __ctrl.Add(__BuildControl__control89())
        __ctrl.Add(__BuildControl__control90())
        __ctrl.Add(__BuildControl__control91())
        __ctrl.Add(__BuildControl__control92())
        __ctrl.Add(__BuildControl__control93())
        __ctrl.Add(__BuildControl__control94())
        __ctrl.Add(__BuildControl__control95())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHeartbeatMinute() As RadComboBox
        Dim ctrl As New RadComboBox()
        HeartbeatMinute = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HeartbeatMinute"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(45.0R, UnitType.Pixel)
        ctrl.DropDownWidth = New Unit(280.0R, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(200.0R, UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        __BuildControl__control35(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim ctrl As New Label()
        Label6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Connection Type"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As ListItem
        Dim item As New ListItem()
        item.Value = "RDP"
        item.Selected = True
        item.Text = "RDP"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As ListItem
        Dim item As New ListItem()
        item.Value = "SSH"
        item.Text = "SSH"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As ListItem
        Dim item As New ListItem()
        item.Value = "Telnet"
        item.Text = "Telnet"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As ListItem
        Dim item As New ListItem()
        item.Value = "VNC"
        item.Text = "VNC"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control97())
        __ctrl.Add(__BuildControl__control98())
        __ctrl.Add(__BuildControl__control99())
        __ctrl.Add(__BuildControl__control100())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionType() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        RemoteConnectionType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteConnectionType"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = True
        __BuildControl__control96(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Label
        Dim ctrl As New Label()
        Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Port Number"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionPortNumber() As TextBox
        Dim ctrl As New TextBox()
        RemoteConnectionPortNumber = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteConnectionPortNumber"
        ctrl.Width = New Unit(575.0R, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTelnetAlert() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        TelnetAlert = ctrl
        ctrl.ID = "TelnetAlert"
        ctrl.Visible = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 35px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("<br />"))
        parser.AddParsedSubObject(__BuildControlImage5())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;As Telnet traffic is unencrypted, it is recommended you avoid using Telnet for connectivity if possible."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Label
        Dim ctrl As New Label()
        Label8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label8"
        ctrl.Text = "Additional Parameters"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionParameters() As TextBox
        Dim ctrl As New TextBox()
        RemoteConnectionParameters = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteConnectionParameters"
        ctrl.Width = New Unit(705.0R, UnitType.Pixel)
        ctrl.MaxLength = 500
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostDetailsPage() As RadPageView
        Dim ctrl As New RadPageView()
        HostDetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostDetailsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1102, 706, True))
        parser.AddParsedSubObject(__BuildControlLabel5())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">"))
        parser.AddParsedSubObject(__BuildControlHostName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1808, 407, True))
        parser.AddParsedSubObject(__BuildControlLabel10())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">"))
        parser.AddParsedSubObject(__BuildControlTag())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2215, 349, True))
        parser.AddParsedSubObject(__BuildControlLabel1())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlHostTypes())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel3())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlOperatingSystems())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel4())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
        parser.AddParsedSubObject(__BuildControlDatabaseServerType())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">"))
        parser.AddParsedSubObject(__BuildControlLabel9())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
        parser.AddParsedSubObject(__BuildControlSQLInstanceName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2564, 358, True))
        parser.AddParsedSubObject(__BuildControlLabel2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
        parser.AddParsedSubObject(__BuildControlDatabasePortNumber())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2922, 362, True))
        parser.AddParsedSubObject(__BuildControlLabel11())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
        parser.AddParsedSubObject(__BuildControlHeartbeatHour())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                &nbsp;Hour&nbsp;" & vbCrLf & "                                        "))
        parser.AddParsedSubObject(__BuildControlHeartbeatMinute())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3284, 1015, True))
        parser.AddParsedSubObject(__BuildControlLabel6())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""height: 25px;"">" & vbCrLf & "                                        "))
        parser.AddParsedSubObject(__BuildControlRemoteConnectionType())
        parser.AddParsedSubObject(New LiteralControl("                                    " & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""height: 25px; width: 125px; vertical-align: top;"">"))
        parser.AddParsedSubObject(__BuildControlLabel7())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""height: 25px;"">" & vbCrLf & "                                        "))
        parser.AddParsedSubObject(__BuildControlRemoteConnectionPortNumber())
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlTelnetAlert())
        parser.AddParsedSubObject(New LiteralControl("                        " & vbCrLf & "                                <br />" & vbCrLf & "                                "))
        parser.AddParsedSubObject(__BuildControlLabel8())
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                "))
        parser.AddParsedSubObject(__BuildControlRemoteConnectionParameters())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4299, 725, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As RadMultiPage
        Dim ctrl As New RadMultiPage()
        RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(790.0R, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <!-- Beginning of Host Details Tab -->" & vbCrLf & vbCrLf & "         "))
        parser.AddParsedSubObject(__BuildControlHostDetailsPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Host Details Tab -->" & vbCrLf & "     "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As New LinkButton()
        SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Save"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As New LinkButton()
        CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.Text = "Cancel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "HostName"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Host Name is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator2"
        ctrl.ControlToValidate = "RemoteConnectionPortNumber"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Remote Connection Port Number is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
        Dim ctrl As New RegularExpressionValidator()
        RegularExpressionValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator2"
        ctrl.ControlToValidate = "RemoteConnectionPortNumber"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Remote Connection Port Number field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As New ValidationSummary()
        ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67.0R, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim ctrl As New RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        parser.AddParsedSubObject(__BuildControlImage2())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Edit Host</div> " & vbCrLf & "    <div class=""line"" style=""width: 150px;""></div>  " & vbCrLf & vbCrLf & "    Please make changes below for the selected Host as appropriate, then click on the 'Save' button.<br /><br />" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlNotificationImage())
        parser.AddParsedSubObject(__BuildControlNotification())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        <table style=""border: 0px; width: 794px; padding-top: 5px;"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td style=""text-align: right;"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlSaveButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlCancelButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "         </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlRequiredFieldValidator1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlRequiredFieldValidator2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlRegularExpressionValidator2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlValidationSummary1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlMainPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_hosts_edit_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlHead1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1396900273
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
