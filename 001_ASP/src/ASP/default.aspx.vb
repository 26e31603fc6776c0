' Builds, in code, the controls for the item templates of a Telerik grid that lists passwords, and
' fills them with each row's values during data binding. The column builders (control206,
' control217, control222) create GridTemplateColumn objects whose ItemTemplate points at a
' template Sub (control207, control218, control223). For every row the grid runs that Sub, which
' adds child controls and whitespace or HTML literals to the row's container in rendering order.
' Each child registers a DataBinding handler, and when the row binds the handler reads fields from
' the row's data item to set command arguments, icons, visibility, attributes or literal text.
' Several handlers join row fields into one string separated by "¿", so anything that splits these
' strings depends on the exact field order used here.
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default
    
    '''<summary>
    '''__DataBinding__control214 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control214(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs once per row when the grid binds it. The sender is the image button, and its
        ' BindingContainer is the row's GridItem, whose DataItem supplies the field values read by
        ' DataBinder.Eval below.
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        ' CType throws InvalidCastException when the binding container is not a Telerik GridItem,
        ' so this button only works when it is placed inside one of the grid's templates.
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Packs six row fields, in the fixed order PasswordID, PasswordListID, Title,
        ' PasswordList, LinkID, Permissions, into one "¿"-separated argument that is posted back
        ' with the command. For example, ID 12, list 3, title Mail, list Ops, no link and
        ' permissions V give "12¿3¿Mail¿Ops¿¿V". An empty field still keeps its slot, so positions
        ' never shift.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        ' A DBNull DocumentID turns into an empty string through ToString, so a row without a
        ' document gets the spacer image and a row with one gets the copy icon.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"DocumentID").ToString = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The "false"/"true" string that IIf returns is converted implicitly to Boolean, so the
        ' button is hidden exactly when DocumentID's text is empty.
        target.Visible = IIf(DataBinder.Eval(Container.DataItem,"DocumentID").ToString = "", "false", "true")
    End Sub
    
    '''<summary>
    '''__BuildControl__control215 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As System.Web.UI.WebControls.ImageButton
        ' Creates the borderless 14×14 pixel "LinkedPasswords" image button. Its per-row state
        ' (argument, icon, hidden values, visibility) is filled in later by
        ' __DataBinding__control215.
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton
        ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before the explicit ID, size and border values are set,
        ' so these explicit settings take precedence over any skin values.
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkedPasswordButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CommandName = "LinkedPasswords"
        ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("title") = "Click to view Linked Passwords"
        ctrl.Attributes("Style") = "vertical-align: middle;"
        ' Per-row values can only be read at data-binding time, so the builder merely wires the
        ' handler here.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control215
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control215 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control215(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Uses the same six-field "¿" layout as the document button's argument, so both commands
        ' can be split in the same way.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        ' The link icon appears only when LinkID has non-empty text. Otherwise the spacer image
        ' keeps the slot.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The custom hiddenValues attribute carries four fields: PasswordID, the HTML-encoded
        ' Title, PasswordListID and LinkID. For example, the title A&B becomes A&amp;B before the
        ' fields are joined.
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID"), Me.Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture)
        ' The net effect is that the button is hidden whenever LinkID's text is empty. This
        ' matches the spacer-image condition just above.
        target.Visible = IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "false", "true")
    End Sub
    
    '''<summary>
    '''__BuildControl__control216 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As System.Web.UI.WebControls.ImageButton
        ' Creates the 14×14 "ViewPermissions" image button. Its argument, icon, hidden values and
        ' visibility come from __DataBinding__control216 when each row binds.
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "IndividualPermissionsButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CommandName = "ViewPermissions"
        ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("title") = "Click to view Individual Permissions for the Password"
        ctrl.Attributes("Style") = "vertical-align: middle;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control216
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control216 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control216(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' This is the same six-field argument as the other two action buttons, so any handler of
        ' these commands sees the same positions.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        ' A row with a PasswordACLID shows the user-accounts icon. Without one it shows the spacer
        ' image.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "PasswordACLID").ToString = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' This hiddenValues holds only three fields, PasswordID, encoded Title and PasswordListID,
        ' unlike the four-field value on the linked-passwords button.
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        ' The button is hidden when PasswordACLID's text is empty, so only rows that have that ID
        ' offer this command.
        target.Visible = IIf(DataBinder.Eval(Container.DataItem, "PasswordACLID").ToString = "", "false", "true")
    End Sub
    
    '''<summary>
    '''__BuildControl__control207 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control207(ByVal __ctrl As System.Web.UI.Control)
        ' Item template for the Title column. The grid calls it once per row with the row's
        ' container, and the order of AddParsedSubObject calls here is the order in which the
        ' pieces render. The literal controls repeat the line breaks and indentation of the page
        ' markup.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "))
        
        ' The controls built by control208 and control209 come first, ahead of the right-floated
        ' icon block that follows.
        Dim __ctrl215 As System.Web.UI.WebControls.Image = Me.__BuildControl__control208()
        __parser.AddParsedSubObject(__ctrl215)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "))
        
        Dim __ctrl216 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control209()
        __parser.AddParsedSubObject(__ctrl216)
        ' Opens a right-floated div. Every control added after this point, up to the closing
        ' "</div>" literal after the permissions button, renders inside it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <div style=""float: rig" & _ 
                "ht;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "))
        
        Dim __ctrl217 As System.Web.UI.WebControls.Image = Me.__BuildControl__control211()
        __parser.AddParsedSubObject(__ctrl217)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "))
        
        Dim __ctrl218 As Telerik.Web.UI.RadToolTip = Me.__BuildControl__control212()
        __parser.AddParsedSubObject(__ctrl218)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "))
        
        Dim __ctrl219 As System.Web.UI.WebControls.Image = Me.__BuildControl__control213()
        __parser.AddParsedSubObject(__ctrl219)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "))
        
        ' The three action buttons are added in a fixed order: the button built by control214,
        ' then linked passwords, then permissions. Hidden buttons render no markup at all.
        Dim __ctrl220 As System.Web.UI.WebControls.ImageButton = Me.__BuildControl__control214()
        __parser.AddParsedSubObject(__ctrl220)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "))
        
        Dim __ctrl221 As System.Web.UI.WebControls.ImageButton = Me.__BuildControl__control215()
        __parser.AddParsedSubObject(__ctrl221)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "))
        
        Dim __ctrl222 As System.Web.UI.WebControls.ImageButton = Me.__BuildControl__control216()
        __parser.AddParsedSubObject(__ctrl222)
        ' Closes the right-floated div opened before the icons.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "))
    End Sub
    
    '''<summary>
    '''__BuildControl__control206 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As Telerik.Web.UI.GridTemplateColumn
        ' Builds the Title column. CompiledBindableTemplateBuilder runs control207 for each row,
        ' and passing Nothing as the extract method means no values are read back from the
        ' template for two-way binding.
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control207), Nothing)
        ctrl.UniqueName = "Title"
        ctrl.DataField = "Title"
        ctrl.SortExpression = "Title"
        ctrl.HeaderText = "Title"
        ' DataField, SortExpression and DataType tie sorting and filtering to the Title string
        ' field. AutoPostBackOnFilter posts back as soon as the filter value changes.
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control220 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ' This literal has one static and one bound slot. No static string is ever set, so only
        ' the bound text from __DataBind__control220 is output.
        ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control220
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBind__control220 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control220(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The emptiness test looks at TreePath alone, but the displayed text comes from
        ' ReturnFullTreePath(TreePath, PasswordList). A row with an empty TreePath shows "&nbsp;"
        ' whatever its PasswordList is. The "&nbsp;" is emitted unencoded so the cell keeps its
        ' height, while the real path is HTML-encoded.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"TreePath").ToString) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"TreePath").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(ReturnFullTreePath(Me.Eval("TreePath"), Me.Eval("PasswordList")))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control219 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As System.Web.UI.WebControls.LinkButton
        ' The tree-path link button has no text of its own. Its visible text is the literal from
        ' control220, added as its child, so the rendered link shows the row's full tree path.
        ' Clicking it raises "NavViaTreePath".
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TreePathLinkButton2"
        ctrl.CssClass = "GridHyperlink"
        ctrl.CommandName = "NavViaTreePath"
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control220
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control219
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control219 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control219(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The argument has only two fields. For example, PasswordID 12 in list 3 gives "12¿3".
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''__BuildControl__control218 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control218(ByVal __ctrl As System.Web.UI.Control)
        ' Item template for the Tree Path column. It surrounds the navigation link button with
        ' markup whitespace.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "))
        
        Dim __ctrl223 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control219()
        __parser.AddParsedSubObject(__ctrl223)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "))
    End Sub
    
    '''<summary>
    '''__BuildControl__control221 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control221(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub
    
    '''<summary>
    '''__BuildControl__control217 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' The template comes from control218. As in the Title column, no extract method is given.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control218), Nothing)
        ctrl.DataField = "TreePath"
        ctrl.UniqueName = "TreePath"
        ctrl.SortExpression = "TreePath"
        ctrl.HeaderText = "Tree Path"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ' control221 has an empty body, so this call leaves the column's ItemStyle at its
        ' defaults.
        Me.__BuildControl__control221(ctrl.ItemStyle)
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control225 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ' Two static strings surround one bound string, producing a left-floated div with a 16px
        ' right margin. For example, the user name alice renders as the opening div, then alice,
        ' then "</div>".
        ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                            <div style=""margin-right:"& _ 
                " 16px; float: left;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                                "& _ 
                "")
        ctrl.SetStaticString(1, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"" & _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                            "& _ 
                "")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control225
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBind__control225 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control225(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty user name renders as "&nbsp;" so the cell is not collapsed. Any other value is
        ' HTML-encoded before being placed between the static div strings.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"UserName").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control227 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ' Three static and two bound strings interleave to build the opening tag of a div with
        ' class "multiple". The order is: static 0 up to id=", bound 0 as the id value, static 1
        ' with an empty clipValue and the start of commandargument, bound 1 as that value, and
        ' static 2 with the title attribute that ends the tag.
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                                <div clas"& _ 
                "s=""multiple"" style=""margin-top: 2px;"" id=""")
        ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control227
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBind__control227 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control227(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The id attribute gets the value returned by the XOREncryption call for the row's user
        ' name, not the user name itself. A DBNull user name reaches that call as an empty string.
        target.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("UserName").ToString), System.Globalization.CultureInfo.CurrentCulture))
        ' Seven "¿"-separated fields go into the commandargument attribute. The first is the
        ' constant "UserName", followed by Title, Description, PasswordID, PasswordList,
        ' PasswordListID and UserName. The text fields are HTML-encoded because the value sits in
        ' a double-quoted attribute. For example, a title of Mail "work" becomes Mail
        ' &quot;work&quot;.
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control226 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The d_clip_container div wraps only the copy markup from control227. Its own DataBinding
        ' handler decides per row whether the wrapper and its contents render.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.ID = "d_clip_container"
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control227
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control226
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control226 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control226(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl
        target = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' This hides only the copy container when the user name is empty. The "&nbsp;" placeholder
        ' built just before it still renders.
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"UserName").ToString) = "", "false", "true")
    End Sub
    
    '''<summary>
    '''__BuildControl__control224 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' A full-width wrapper that holds the displayed user name first, then the copy container.
        ' Because the copy container is a separate control, it can be hidden without affecting the
        ' name.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        ctrl.ID = "UserNameWrapper1"
        ctrl.Attributes("style") = "width: 100%;"
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control225
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl224 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control226()
        __parser.AddParsedSubObject(__ctrl224)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control223 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control223(ByVal __ctrl As System.Web.UI.Control)
        ' Item template for the User Name column. It adds the wrapper div followed by a literal
        ' that ends with a "</div>" tag and whitespace.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "))
        
        Dim __ctrl228 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control224()
        __parser.AddParsedSubObject(__ctrl228)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "))
    End Sub
    
    '''<summary>
    '''__BuildControl__control222 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' The template comes from control223. No extract method is given, so nothing is read back
        ' for two-way binding.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control223), Nothing)
        ctrl.UniqueName = "UserName"
        ctrl.DataField = "UserName"
        ctrl.SortExpression = "UserName"
        ctrl.HeaderText = "User Name"
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.AutoPostBackOnFilter = true
        ' The column is created hidden. Its cells render only if Visible is later set to true.
        ctrl.Visible = false
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control230 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ' Both static strings are only line breaks and indentation, so the bound description
        ' renders between them without extra markup.
        ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                        "& _ 
                "")
        ctrl.SetStaticString(1, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                    "& _ 
                "")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control230
        Return ctrl
    End Function
    
    '''<summary>
    '''__DataBind__control230 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control230(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' A null or empty Description becomes "&nbsp;". Any other value is HTML-encoded.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Description").ToString) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Description").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control229 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control229(ByVal __ctrl As System.Web.UI.Control)
        ' Template body that adds the description literal from control230 as the container's only
        ' child.
        Dim __ctrl225 As System.Web.UI.DataBoundLiteralControl
        __ctrl225 = Me.__BuildControl__control230
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl225)
    End Sub
    
    '''<summary>
    '''__BuildControl__control231 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control231(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub
    
End Class
End Namespace
