Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Public Class passwords_documents_passwordlistdocuments_aspx
    Inherits Global.passwords_documents_passwordlistdocuments

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/passwords/documents/passwordlistdocuments.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/documents/passwordlistdocuments.aspx"
            dependencies(1) = "~/passwords/documents/passwordlistdocuments.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode>
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control3() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/Menu.Metro.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control4() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control5() As RadCodeBlock
        Dim ctrl As New RadCodeBlock()
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control5))
        Return ctrl
    End Function

    Private Sub __Render__control5(writer As HtmlTextWriter, parameterContainer As Control)
        Me.WriteUTF8ResourceString(writer, 0, 349, True)
        writer.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.WriteUTF8ResourceString(writer, 349, 440, True)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim ctrl As New RadCodeBlock()
        RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
        Me.WriteUTF8ResourceString(writer, 789, 1588, False)
        writer.Write(RadAjaxManager1.ClientID)
        writer.Write(""").ajaxRequest();" & vbCrLf & "        displayPopupMessage(popupMessage);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function AddNewDocument() {" & vbCrLf & "        var PasswordListID = '")
        writer.Write(Session("PasswordListID"))
        writer.Write("';" & vbCrLf & "        var PassiveNode = '")
        writer.Write(Session("PassiveNode"))
        writer.Write("';" & vbCrLf & "        var NavigatedFromAdministration = '")
        writer.Write(Session("NavigatedFromAdministration"))
        Me.WriteUTF8ResourceString(writer, 2377, 450, True)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim styleLink As HtmlLink = __BuildControl__control2()
        Dim menuLink As HtmlLink
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim resourceBlock As RadCodeBlock
        Dim scriptBlock As RadCodeBlock
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(styleLink)
        menuLink = __BuildControl__control3()
        parser.AddParsedSubObject(menuLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & vbCrLf & "    "))
        title = __BuildControl__control4()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        resourceBlock = __BuildControl__control5()
        parser.AddParsedSubObject(resourceBlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf & "    " & vbCrLf & "   #searchSubmit1{  " & vbCrLf & "       margin-top: 2px;" & vbCrLf & "       position: absolute;" & vbCrLf & vbTab & "   margin-left: -21px !important;" & vbCrLf & "   }  " & vbCrLf & "</style>" & vbCrLf))
        scriptBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(scriptBlock)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim ctrl As New RadScriptManager()
        RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadFilter1() As RadFilter
        Dim ctrl As New RadFilter()
        RadFilter1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadFilter1"
        ctrl.FilterContainerID = "RadGrid1"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control9() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "RadGrid1"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control8(collection As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control9()
        collection.Add(updated)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control7() As AjaxSetting
        Dim ctrl As New AjaxSetting()
        ctrl.AjaxControlID = "RadAjaxManager1"
        __BuildControl__control8(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control12() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "RadGrid1"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control11(collection As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control12()
        collection.Add(updated)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control10() As AjaxSetting
        Dim ctrl As New AjaxSetting()
        ctrl.AjaxControlID = "RadGrid1"
        __BuildControl__control11(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control15() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "RadGrid1"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control14(collection As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control15()
        collection.Add(updated)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control13() As AjaxSetting
        Dim ctrl As New AjaxSetting()
        ctrl.AjaxControlID = "AddAuditLink"
        __BuildControl__control14(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control18() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control17(collection As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control18()
        collection.Add(updated)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control16() As AjaxSetting
        Dim ctrl As New AjaxSetting()
        ctrl.AjaxControlID = "GridActionsComboBox"
        __BuildControl__control17(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control6(collection As AjaxSettingsCollection)
        Dim managerSetting As AjaxSetting = __BuildControl__control7()
        collection.Add(managerSetting)
        Dim gridSetting As AjaxSetting = __BuildControl__control10()
        collection.Add(gridSetting)
        Dim auditSetting As AjaxSetting = __BuildControl__control13()
        collection.Add(auditSetting)
        Dim actionsSetting As AjaxSetting = __BuildControl__control16()
        collection.Add(actionsSetting)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ctrl As New RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control6(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
        Dim ctrl As New RadCodeBlock()
        RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock2(writer As HtmlTextWriter, parameterContainer As Control)
        writer.Write(vbCrLf & "                        <h3 class=""passwordList"" style=""padding-bottom: 2px;"">Documents for Password List '")
        writer.Write(HttpUtility.HtmlEncode(Session("PasswordList")))
        writer.Write("'</h3>" & vbCrLf & "                        ")
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control27() As RadMenuItem
        Dim ctrl As New RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Edit Properties"
        ctrl.ImageUrl = "~/images/black-edit-16.png"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control28() As RadMenuItem
        Dim ctrl As New RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control26(collection As RadMenuItemCollection)
        Dim editItem As RadMenuItem = __BuildControl__control27()
        collection.Add(editItem)
        Dim deleteItem As RadMenuItem = __BuildControl__control28()
        collection.Add(deleteItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control25() As RadMenuItem
        Dim ctrl As New RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ctrl.PostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        ctrl.ImageUrl = "~/images/action3.png"
        ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ctrl.Value = "RootMenu"
        __BuildControl__control26(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control24(collection As RadMenuItemCollection)
        Dim rootItem As RadMenuItem = __BuildControl__control25()
        collection.Add(rootItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control23() As RadMenu
        Dim ctrl As New RadMenu()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu1"
        ctrl.Skin = "Metro"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ctrl.OnClientItemClicking = "onGridMenuClicked"
        ctrl.BorderColor = System.Drawing.Color.Transparent
        ctrl.BackColor = System.Drawing.Color.Transparent
        ctrl.ForeColor = System.Drawing.Color.Transparent
        ctrl.ClickToOpen = True
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1
        __BuildControl__control24(ctrl.Items)
        AddHandler ctrl.ItemClick, AddressOf RadMenu1_ItemClick
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control22(container As Control)
        Dim menu As RadMenu
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        menu = __BuildControl__control23()
        parser.AddParsedSubObject(menu)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control21() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control22), Nothing)
        ctrl.UniqueName = "ActionsColumn"
        ctrl.HeaderText = "Actions"
        ctrl.AllowFiltering = False
        ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ctrl.HeaderStyle.Width = New Unit(60, UnitType.Pixel)
        ctrl.ItemStyle.Width = New Unit(60, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control31() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(1, 1)
        ctrl.TemplateControl = Me
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control31
        Return ctrl
    End Function

    Public Sub __DataBind__control31(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("DocumentID"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control30(container As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control31()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control32(style As TableItemStyle)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control29() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control30), Nothing)
        ctrl.DataField = "DocumentID"
        ctrl.UniqueName = "DocumentID"
        ctrl.SortExpression = "DocumentID"
        ctrl.HeaderText = "DocumentID"
        ctrl.DataType = GetType(Integer)
        ctrl.HeaderStyle.Width = New Unit(50, UnitType.Pixel)
        ctrl.ItemStyle.Width = New Unit(50, UnitType.Pixel)
        ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        ctrl.HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        ctrl.ItemStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        ctrl.Visible = False
        __BuildControl__control32(ctrl.ItemStyle)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control36() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control36
        Return ctrl
    End Function

    Public Sub __DataBind__control36(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("DocumentName")), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control35() As LinkButton
        Dim ctrl As New LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton1"
        ctrl.CssClass = "GridHyperlink"
        ctrl.OnClientClick = "initiateOpenDocument(this.id); return false;"
        Dim literal As DataBoundLiteralControl = __BuildControl__control36()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control35
        Return ctrl
    End Function

    Public Sub __DataBinding__control35(sender As Object, e As EventArgs)
        Dim target As LinkButton = CType(sender, LinkButton)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}", Me.Eval("DocumentID"), ""), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control34(container As Control)
        Dim link As LinkButton
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        link = __BuildControl__control35()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control33() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control34), Nothing)
        ctrl.DataField = "DocumentName"
        ctrl.UniqueName = "DocumentName"
        ctrl.SortExpression = "DocumentName"
        ctrl.HeaderText = "Document Name"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control39() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            ")
        ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control39
        Return ctrl
    End Function

    Public Sub __DataBind__control39(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DocumentDescription").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("DocumentDescription").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control38(container As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control39()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control37() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control38), Nothing)
        ctrl.UniqueName = "DocumentDescription"
        ctrl.DataField = "DocumentDescription"
        ctrl.SortExpression = "DocumentDescription"
        ctrl.HeaderText = "Description"
        ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control40() As GridDateTimeColumn
        Dim ctrl As New GridDateTimeColumn()
        ctrl.DataField = "Modified"
        ctrl.HeaderText = "Modified"
        ctrl.SortExpression = "Modified"
        ctrl.UniqueName = "Modified"
        ctrl.DataType = GetType(DateTime)
        ctrl.ItemStyle.Width = New Unit(130, UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Unit(130, UnitType.Pixel)
        ctrl.FilterControlWidth = New Unit(100, UnitType.Pixel)
        ctrl.AllowFiltering = True
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control43() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            ")
        ctrl.SetStaticString(1, "                                            " & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control43
        Return ctrl
    End Function

    Public Sub __DataBind__control43(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ModifiedBy").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ModifiedBy").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("ModifiedBy"))), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control42(container As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control43()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control41() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control42), Nothing)
        ctrl.DataField = "ModifiedBy"
        ctrl.UniqueName = "ModifiedBy"
        ctrl.SortExpression = "ModifiedBy"
        ctrl.HeaderText = "Modified By"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control46() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            ")
        ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control46
        Return ctrl
    End Function

    Public Sub __DataBind__control46(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "FileSize").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("FileSize").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control45(container As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control46()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control44() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control45), Nothing)
        ctrl.DataField = "FileSize"
        ctrl.UniqueName = "FileSize"
        ctrl.SortExpression = "FileSize"
        ctrl.HeaderText = "File Size"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control20(columns As GridColumnCollection)
        Dim actionsColumn As GridTemplateColumn = __BuildControl__control21()
        columns.Add(actionsColumn)
        Dim idColumn As GridTemplateColumn = __BuildControl__control29()
        columns.Add(idColumn)
        Dim nameColumn As GridTemplateColumn = __BuildControl__control33()
        columns.Add(nameColumn)
        Dim descriptionColumn As GridTemplateColumn = __BuildControl__control37()
        columns.Add(descriptionColumn)
        Dim modifiedColumn As GridDateTimeColumn = __BuildControl__control40()
        columns.Add(modifiedColumn)
        Dim modifiedByColumn As GridTemplateColumn = __BuildControl__control41()
        columns.Add(modifiedByColumn)
        Dim fileSizeColumn As GridTemplateColumn = __BuildControl__control44()
        columns.Add(fileSizeColumn)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control19(tableView As GridTableView)
        Dim keyNames(2) As String
        keyNames(0) = "DocumentID"
        keyNames(1) = "DocumentName"
        keyNames(2) = "PasswordListID"
        tableView.DataKeyNames = keyNames
        Dim clientKeyNames(2) As String
        clientKeyNames(0) = "DocumentID"
        clientKeyNames(1) = "DocumentName"
        clientKeyNames(2) = "PasswordListID"
        tableView.ClientDataKeyNames = clientKeyNames
        tableView.PagerStyle.Mode = GridPagerMode.NextPrev
        __BuildControl__control20(tableView.Columns)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control47(settings As GridGroupingSettings)
        settings.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control49(selecting As GridSelecting)
        selecting.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control50(resizing As GridResizing)
        resizing.AllowResizeToFit = True
        resizing.AllowColumnResize = True
        resizing.AllowRowResize = False
        resizing.ResizeGridOnColumnResize = False
        resizing.ClipCellContentOnResize = False
        resizing.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control48(settings As GridClientSettings)
        settings.AllowColumnsReorder = True
        settings.ReorderColumnsOnClient = False
        settings.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        settings.EnableRowHoverStyle = True
        __BuildControl__control49(settings.Selecting)
        __BuildControl__control50(settings.Resizing)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control52(animation As AnimationSettings)
        animation.Type = AnimationType.OutQuint
        animation.Duration = 200
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control51(filterMenu As GridFilterMenu)
        filterMenu.Skin = "Metro"
        filterMenu.EnableTheming = True
        __BuildControl__control52(filterMenu.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadGrid1() As RadGrid
        Dim ctrl As New RadGrid()
        RadGrid1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadGrid1"
        ctrl.AllowPaging = True
        ctrl.AllowSorting = True
        ctrl.Skin = "Metro"
        ctrl.AutoGenerateColumns = False
        CType(ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ctrl.PageSize = 10
        ctrl.ShowStatusBar = True
        ctrl.EnableLinqExpressions = False
        __BuildControl__control19(ctrl.MasterTableView)
        __BuildControl__control47(ctrl.GroupingSettings)
        __BuildControl__control48(ctrl.ClientSettings)
        __BuildControl__control51(ctrl.FilterMenu)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlReturnPasswordsButton() As LinkButton
        Dim ctrl As New LinkButton()
        ReturnPasswordsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ReturnPasswordsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Return to Passwords"))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAddButton() As LinkButton
        Dim ctrl As New LinkButton()
        AddButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "AddNewDocument(); return false;"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Add Document"))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlToggleIDsButton() As LinkButton
        Dim ctrl As New LinkButton()
        ToggleIDsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ToggleIDsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.ToolTip = "Show/Hide the TemplateID values for each of the Templates"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Toggle ID Column Visibility"))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlModifyActions() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        ModifyActions = ctrl
        ctrl.ID = "ModifyActions"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim returnButton As LinkButton
        Dim addLink As LinkButton
        Dim toggleButton As LinkButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        returnButton = __BuildControlReturnPasswordsButton()
        parser.AddParsedSubObject(returnButton)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                "))
        addLink = __BuildControlAddButton()
        parser.AddParsedSubObject(addLink)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                "))
        toggleButton = __BuildControlToggleIDsButton()
        parser.AddParsedSubObject(toggleButton)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control54() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Grid Layout Actions..."
        ctrl.Font.Italic = True
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control55() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Save Grid Layout"
        ctrl.Value = "Save"
        ctrl.ImageUrl = "/images/black-save-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control56() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 10 Records"
        ctrl.Value = "10"
        ctrl.ImageUrl = "/images/black-bars-10-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control57() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 20 Records"
        ctrl.Value = "20"
        ctrl.ImageUrl = "/images/black-bars-20-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control58() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 30 Records"
        ctrl.Value = "30"
        ctrl.ImageUrl = "/images/black-bars-30-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control59() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 40 Records"
        ctrl.Value = "40"
        ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control60() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 50 Records"
        ctrl.Value = "50"
        ctrl.ImageUrl = "/images/black-bars-50-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control61() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to All Records"
        ctrl.Value = "0"
        ctrl.ImageUrl = "/images/black-bars-all-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control53(items As RadComboBoxItemCollection)
        Dim headerItem As RadComboBoxItem = __BuildControl__control54()
        items.Add(headerItem)
        Dim saveItem As RadComboBoxItem = __BuildControl__control55()
        items.Add(saveItem)
        Dim tenItem As RadComboBoxItem = __BuildControl__control56()
        items.Add(tenItem)
        Dim twentyItem As RadComboBoxItem = __BuildControl__control57()
        items.Add(twentyItem)
        Dim thirtyItem As RadComboBoxItem = __BuildControl__control58()
        items.Add(thirtyItem)
        Dim fortyItem As RadComboBoxItem = __BuildControl__control59()
        items.Add(fortyItem)
        Dim fiftyItem As RadComboBoxItem = __BuildControl__control60()
        items.Add(fiftyItem)
        Dim allItem As RadComboBoxItem = __BuildControl__control61()
        items.Add(allItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlGridActionsComboBox() As RadComboBox
        Dim ctrl As New RadComboBox()
        GridActionsComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GridActionsComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(160, UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ctrl.AutoPostBack = True
        __BuildControl__control53(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGridActions() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GridActions = ctrl
        ctrl.ID = "GridActions"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim comboBox As RadComboBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        comboBox = __BuildControlGridActionsComboBox()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlActionsToolbar() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        ActionsToolbar = ctrl
        ctrl.ID = "ActionsToolbar"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 8px;")
        Dim modifyDiv As HtmlGenericControl
        Dim gridDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        modifyDiv = __BuildControlModifyActions()
        parser.AddParsedSubObject(modifyDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        gridDiv = __BuildControlGridActions()
        parser.AddParsedSubObject(gridDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim ctrl As New RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim codeBlock As RadCodeBlock
        Dim grid As RadGrid
        Dim toolbar As HtmlGenericControl
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(100, UnitType.Percentage)
        ctrl.Height = New Unit(100, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        parser = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2827, 476, True))
        codeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        "))
        grid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        toolbar = __BuildControlActionsToolbar()
        parser.AddParsedSubObject(toolbar)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3303, 742, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlhiddenDocumentProperties() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hiddenDocumentProperties = ctrl
        ctrl.ID = "hiddenDocumentProperties"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlOpenDocumentButton() As HtmlAnchor
        Dim ctrl As New HtmlAnchor()
        OpenDocumentButton = ctrl
        ctrl.ID = "OpenDocumentButton"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf OpenDocument
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        ctrl.Name = "form1"
        Dim scriptManager As RadScriptManager
        Dim filter As RadFilter
        Dim ajaxManager As RadAjaxManager
        Dim panel As RadAjaxPanel
        Dim hiddenField As HtmlInputHidden
        Dim openButton As HtmlAnchor
        Dim popup As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        filter = __BuildControlRadFilter1()
        parser.AddParsedSubObject(filter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        panel = __BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        "))
        hiddenField = __BuildControlhiddenDocumentProperties()
        parser.AddParsedSubObject(hiddenField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        openButton = __BuildControlOpenDocumentButton()
        parser.AddParsedSubObject(openButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        popup = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popup)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControlTree(page As passwords_documents_passwordlistdocuments_aspx)
        page.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""PageBackground"">" & vbCrLf & "    "))
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
    End Sub

    <DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -946879885
    End Function

    <DebuggerNonUserCode>
    Public Overrides Sub ProcessRequest(context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
