' The control builders the generated class calls and no piece holds, written from their callers,
' their neighbouring builders and the markup (viewpasswords.aspx). Where the builders of a control's
' children are not in the project (item templates, head code blocks), the control is built without them.
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx

    ' <head runat="server" id="Head1">: the stylesheet links, the title and litHead of the markup.
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
        __ctrl.ID = "Head1"
        ' Children go in through IParserAccessor, so they join the head in the order added, which
        ' is also the order they render: the three stylesheet links, then the title, then litHead.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The links are app-relative, so HtmlLink resolves "~" against the application root when
        ' it renders; the stylesheets load in the order listed.
        For Each href As String In {"~/App_Themes/stylesheet-7721.css", "~/App_Themes/Menu.Metro.css", "~/App_Themes/DataViz/2013.2.1021/kendo.dataviz.min.css"}
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = href
            link.Attributes("rel") = "stylesheet"
            link.Attributes("type") = "text/css"
            __parser.AddParsedSubObject(link)
        Next
        ' The title element is added with no text.
        __parser.AddParsedSubObject(New System.Web.UI.HtmlControls.HtmlTitle())
        ' litHead is given only its ID, so it renders nothing until some code sets its Text.
        Dim litHead As New System.Web.UI.WebControls.Literal()
        litHead.ID = "litHead"
        __parser.AddParsedSubObject(litHead)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As New RadScriptManager()
        __ctrl.ID = "RadScriptManager1"
        ' AsyncPostBackTimeout is in seconds, so an asynchronous postback may run for up to one
        ' hour before the client stops waiting.
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadFilter1() As RadFilter
        Dim __ctrl As New RadFilter()
        ' The skin is applied before the properties below are set, so these values win over
        ' anything the skin sets.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadFilter1"
        ' The filter finds its grid by this ID, so renaming RadGrid1 breaks the link. With Visible
        ' set to False the filter does not render.
        __ctrl.FilterContainerID = "RadGrid1"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    ' RadAjaxManager1's <ClientEvents>.
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As AjaxClientEvents)
        ' The value names a client-side script function, so a function called onRequestStart must
        ' exist on the page before any ajax request starts.
        __ctrl.OnRequestStart = "onRequestStart"
    End Sub

    ' RadAjaxManager1's <AjaxSettings>, as the markup gives them (control10-47 are their children).
    Private Function __NewAjaxSetting(ajaxControlID As String, ParamArray updated() As String) As AjaxSetting
        ' Each entry in updated names a control that is refreshed when ajaxControlID triggers a
        ' request. A trailing "*" is a marker: "RadGrid1*" gives ControlID "RadGrid1" with Inline
        ' render mode, while "graphStyle" keeps the default mode. If no IDs are passed, the
        ' setting has no updated controls.
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = ajaxControlID
        For Each id As String In updated
            Dim u As New AjaxUpdatedControl()
            ' TrimEnd strips every trailing asterisk, so an ID without one is left as it is.
            u.ControlID = id.TrimEnd("*"c)
            If id.EndsWith("*") Then u.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            __ctrl.UpdatedControls.Add(u)
        Next
        Return __ctrl
    End Function
    Private Function __BuildControl__control9() As AjaxSetting
        ' The manager is its own initiator here: its requests refresh five controls, and all of
        ' them except graphStyle render inline.
        Return __NewAjaxSetting("RadAjaxManager1", "RadGrid1*", "RecentActivityPanel*", "PasswordAuditingFilter*", "PasswordListTitle*", "graphStyle")
    End Function
    Private Function __BuildControl__control16() As AjaxSetting
        ' RadGrid1 refreshes itself in the default mode and RadGrid2 inline.
        Return __NewAjaxSetting("RadGrid1", "RadGrid1", "RadGrid2*")
    End Function
    Private Function __BuildControl__control20() As AjaxSetting
        Return __NewAjaxSetting("PasswordColumnsListBox", "PasswordColumnsListBox")
    End Function
    Private Function __BuildControl__control23() As AjaxSetting
        Return __NewAjaxSetting("ClearFilterButton", "ClearFilterButton*", "RadGrid2*")
    End Function
    Private Function __BuildControl__control27() As AjaxSetting
        Return __NewAjaxSetting("ClearFilterButton2", "ClearFilterButton2*", "RadGrid1*")
    End Function
    Private Function __BuildControl__control31() As AjaxSetting
        Return __NewAjaxSetting("PasswordsPanel", "RadGrid1*")
    End Function
    Private Function __BuildControl__control34() As AjaxSetting
        ' Both grids are refreshed here, which matches AddAuditEvent, the handler that rebinds
        ' RadGrid1 and RadGrid2 after it writes the audit entry.
        Return __NewAjaxSetting("AddAuditLink", "RadGrid1", "RadGrid2")
    End Function
    Private Function __BuildControl__control38() As AjaxSetting
        Return __NewAjaxSetting("MaskedPasswordButton", "RadGrid2", "RecentActivityPanel")
    End Function
    Private Function __BuildControl__control42() As AjaxSetting
        Return __NewAjaxSetting("GetValueButton", "TheValue")
    End Function
    Private Function __BuildControl__control45() As AjaxSetting
        Return __NewAjaxSetting("ExportButton", "RadGrid1")
    End Function

    ' ExportHistoryButton's <UpdatedControls>: its one control (control50) is not in the project.
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As AjaxUpdatedControlsCollection)
    End Sub

    ' RadGrid1's columns for custom fields 6 and 7 (the pattern of fields 5 and 8); their item
    ' templates (control289-292, 294-295, 298-299, 301-304, 306-309) are not in the project.
    Private Function __NewFieldColumn(field As String, uniqueName As String, header As String) As GridTemplateColumn
        ' The sort expression is always the data field, so sorting any column built here sorts by
        ' that field. Several columns share a field and a header, so the UniqueName is the only
        ' thing that tells them apart.
        Dim column As New GridTemplateColumn()
        column.DataField = field
        column.UniqueName = uniqueName
        column.SortExpression = field
        column.HeaderText = header
        column.DataType = GetType(String)
        ' AutoPostBackOnFilter makes the grid post back as soon as the filter value changes.
        column.AutoPostBackOnFilter = True
        Return column
    End Function
    Private Function __BuildControl__control288() As GridTemplateColumn
        Dim column As GridTemplateColumn = __NewFieldColumn("GenericField6", "GenericField6URL1", "Field 6")
        ' Only the URL1 columns are centred; the other template columns keep the default
        ' alignment.
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return column
    End Function
    Private Function __BuildControl__control293() As GridTemplateColumn
        ' This column has the same field and header as control288 but a different unique name and
        ' no centring.
        Return __NewFieldColumn("GenericField6", "GenericField6URL2", "Field 6")
    End Function
    Private Function __BuildControl__control296() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField6"
        column.UniqueName = "GenericField6Date"
        column.SortExpression = "GenericField6"
        column.HeaderText = "Field 6"
        ' This column reads GenericField6 as a date rather than a string; ConvertEmptyStringToNull
        ' takes an empty value in the field as null.
        column.DataType = GetType(DateTime)
        column.ConvertEmptyStringToNull = True
        column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0, System.Web.UI.WebControls.UnitType.Pixel)
        column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The filter box is 110 px inside a 140 px column, which leaves 30 px of the cell beside
        ' it.
        column.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0, System.Web.UI.WebControls.UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        Return column
    End Function
    Private Function __BuildControl__control297() As GridTemplateColumn
        ' The Field 7 columns differ only by unique name (plain, Password, URL1); only the URL1
        ' one is given centring.
        Return __NewFieldColumn("GenericField7", "GenericField7", "Field 7")
    End Function
    Private Function __BuildControl__control300() As GridTemplateColumn
        Return __NewFieldColumn("GenericField7", "GenericField7Password", "Field 7")
    End Function
    Private Function __BuildControl__control305() As GridTemplateColumn
        Dim column As GridTemplateColumn = __NewFieldColumn("GenericField7", "GenericField7URL1", "Field 7")
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return column
    End Function

End Class
End Namespace
