Option Strict Off
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin
    
    '''<summary>
    '''__BuildControl__control48 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control48() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control48
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control48(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Eval("PasswordID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control47 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control47(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control48
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    '''<summary>
    '''__BuildControl__control49 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control49(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control46 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        
        Dim __parser1 As System.Web.UI.CompiledBindableTemplateBuilder
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        
        '<Columns>
        '                <telerik:GridTemplateColumn 
        ' 
        '                        UniqueName="PasswordID" 
        '                        DataField="PasswordID"
        ' 
        '                        SortExpression="PasswordID" 
        '                        HeaderText="PasswordID"
        ' 
        '                        DataType="System.Int32" 
        '                        Visible="false">  
        '                                        <ItemTemplate>
        '                                            
        '                                            <%#Eval("PasswordID") %>
        '                                            
        '                                            
        '                                        </ItemTemplate>
        '                                        <HeaderStyle HorizontalAlign="Center" Width="60" ForeColor="#FF3333"  />
        '                                         <ItemStyle HorizontalAlign="Center" ForeColor="#FF3333" />
        '                                        </telerik:GridTemplateColumn>
        __parser1 = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control47, Nothing)
        __ctrl.ItemTemplate = __parser1
        __ctrl.DataField = "PasswordID"
        __ctrl.UniqueName = "PasswordID"
        __ctrl.SortExpression = "PasswordID"
        __ctrl.HeaderText = "PasswordID"
        __ctrl.DataType = GetType(Integer)
        __ctrl.Visible = false
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer))
        __ctrl.ItemStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer))
        Me.__BuildControl__control49(__ctrl.ItemStyle)
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control53 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control53() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control53
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control53(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Title")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control52 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control52() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        
        'LinkButton1
        
        __ctrl.ID = "LinkButton1"
        
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "ViewPassword"
        Dim __ctrl1 As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl1.AddParsedSubObject(Me.__BuildControl__control53)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control52
        
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control52(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.LinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer,Telerik.Web.UI.GridItem)
        dataBindingExpressionBuilderTarget.CommandArgument = System.Convert.ToString(String.Format("{0}", Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''__BuildControl__control54 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control54() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        
        'NotesImage
        
        __ctrl.ID = "NotesImage"
        
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control54
        
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control54(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer,Telerik.Web.UI.GridItem)
        dataBindingExpressionBuilderTarget.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        dataBindingExpressionBuilderTarget.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString()) = "" Or Session("Notes_Visible") = "False", "false", "true"))
    End Sub
    
    '''<summary>
    '''__BuildControl__control56 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control56() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control56
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control56(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Notes").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control55 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadToolTip
        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip
        
        __ctrl = New Global.Telerik.Web.UI.RadToolTip
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        
        'RadToolTip1
        
        __ctrl.ID = "RadToolTip1"
        
        '<telerik:RadToolTip ID="RadToolTip1" RelativeTo="Element" Position="BottomCenter" TargetControlID="NotesImage" runat="server" 
        ' skin="Silk" AutoCloseDelay="60000">
        '                                                <%#System.Web.HttpUtility.HtmlEncode(Eval("Notes").ToString()) %>
        '                                            </telerik:RadToolTip>
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.AutoCloseDelay = 60000
        Dim __ctrl1 As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl1.AddParsedSubObject(Me.__BuildControl__control56)
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control57 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        
        'LinkedPasswordButton
        
        __ctrl.ID = "LinkedPasswordButton"
        
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AlternateText = "This password record is linked to another Password List"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control57
        
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control57(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.ImageButton = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer,Telerik.Web.UI.GridItem)
        dataBindingExpressionBuilderTarget.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        dataBindingExpressionBuilderTarget.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString() Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "false", "true"))
    End Sub
    
    '''<summary>
    '''__BuildControl__control51 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control51(ByVal __ctrl As System.Web.UI.Control)
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        
        Dim tmp2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control52
        
        __parser.AddParsedSubObject(tmp2)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        " & _ 
                vbCrLf & "                                        "))
        
        Dim tmp3 As System.Web.UI.WebControls.Image = Me.__BuildControl__control54
        
        __parser.AddParsedSubObject(tmp3)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        
        Dim tmp4 As Telerik.Web.UI.RadToolTip = Me.__BuildControl__control55
        
        __parser.AddParsedSubObject(tmp4)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            " & _ 
                vbCrLf & "                                        "))
        
        Dim tmp5 As System.Web.UI.WebControls.ImageButton = Me.__BuildControl__control57
        
        __parser.AddParsedSubObject(tmp5)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                            " & _ 
                vbCrLf & "                                        " & _ 
                vbCrLf & "                                        " & _ 
                vbCrLf & "                                        "))
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control50 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        
        Dim __parser1 As System.Web.UI.CompiledBindableTemplateBuilder
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        
        __parser1 = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control51, Nothing)
        __ctrl.ItemTemplate = __parser1
        __ctrl.DataField = "Title"
        __ctrl.UniqueName = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control61 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control61() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                            <div style=""margin-right: 16px; float: left;"">" & _ 
                vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & _ 
                vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control61
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control61(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control63 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control63() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, vbCrLf & "                                                    <div class=""multiple"" style=""margin-top: 2px;"" id='")
        __ctrl.SetStaticString(1, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control63
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control63(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control62 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control62() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        'd_clip_container
        
        __ctrl.ID = "d_clip_container"
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl1.AddParsedSubObject(Me.__BuildControl__control63)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control62
        
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control62(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer,Telerik.Web.UI.GridItem)
        dataBindingExpressionBuilderTarget.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "false", "true"))
    End Sub
    
    '''<summary>
    '''__BuildControl__control60 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control60() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        
        'UserNameWrapper
        
        __ctrl.ID = "UserNameWrapper"
        
        __ctrl.Attributes("style") = "width: 100%;"
        Dim __ctrl1 As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl1.AddParsedSubObject(Me.__BuildControl__control61)
        
        Dim tmp2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control62
        
        __ctrl1.AddParsedSubObject(tmp2)
        
        __ctrl1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control59 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control59(ByVal __ctrl As System.Web.UI.Control)
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        
        Dim tmp2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control60
        
        __parser.AddParsedSubObject(tmp2)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </div>" & _ 
                vbCrLf & "                                        "))
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control58 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        
        Dim __parser1 As System.Web.UI.CompiledBindableTemplateBuilder
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        
        __parser1 = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control59, Nothing)
        __ctrl.ItemTemplate = __parser1
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control66 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control66() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, "                                            " & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control66
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control66(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("Description"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control65 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control65(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control66
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    '''<summary>
    '''__BuildControl__control64 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        
        Dim __parser1 As System.Web.UI.CompiledBindableTemplateBuilder
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        
        __parser1 = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control65, Nothing)
        __ctrl.ItemTemplate = __parser1
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control69 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control69
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control69(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField1").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control68 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control68(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control69
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    '''<summary>
    '''__BuildControl__control67 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        
        Dim __parser1 As System.Web.UI.CompiledBindableTemplateBuilder
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        
        __parser1 = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control68, Nothing)
        __ctrl.ItemTemplate = __parser1
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control73 building control.
    '''</summary>
    '''<remarks>
    '''This method was generated automatically and contains the code controls must
    '''run to build and initialize themselves and their children.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control73
        
        Return __ctrl
    End Function
    
    Public Sub __DataBind__control73(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField1").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
End Class
End Namespace
