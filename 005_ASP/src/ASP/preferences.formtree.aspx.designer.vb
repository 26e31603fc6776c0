Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        ' The page field is assigned first, so the field refers to this exact instance while it is
        ' still being configured.
        Me.MainPanel = __ctrl
        ' The skin is applied before any property is set here. The explicit Width, Height and
        ' CssClass below therefore override whatever the stylesheet theme supplies. Moving this
        ' call below them would reverse that.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        ' The panel scrolls, and the inner container keeps overflow visible. This means scrolling
        ' happens on the panel, not inside the page container.
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style="""& _ 
                "overflow: visible;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <div id="""& _ 
                "paddingContainer"" class=""paddingContainer"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "<div class=""title"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Dim tmp As Global.System.Web.UI.WebControls.Image
        tmp = __BuildControlImage1
        __parser.AddParsedSubObject(tmp)
        ' The offset and length index into the string resource registered in FrameworkInitialize.
        ' This markup is not visible in this file, so check that resource before changing the tags
        ' around it.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22602, 323, true))
        Dim tmp0 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        tmp0 = __BuildControlUserAccountPolicyLabel
        __parser.AddParsedSubObject(tmp0)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "))
        Dim tmp1 As Global.Telerik.Web.UI.RadTabStrip
        tmp1 = __BuildControlRadTabStrip1
        __parser.AddParsedSubObject(tmp1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <!-- no spaces between the tabstrip and multipage, in order to r"& _ 
                "emove unnecessary whitespace -->"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        Dim tmp2 As Global.Telerik.Web.UI.RadMultiPage
        tmp2 = __BuildControlRadMultiPage1
        __parser.AddParsedSubObject(tmp2)
        ' A fixed 899px left padding positions the save buttons horizontally. nowrap keeps Save
        ' and SaveClose on one line whatever the container width.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <div style=""padding-top:10px; padding-left: 899px; whit"& _ 
                "e-space: nowrap !important;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Dim tmp3 As Global.System.Web.UI.WebControls.LinkButton
        tmp3 = __BuildControlSaveButton
        __parser.AddParsedSubObject(tmp3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Dim tmp4 As Global.System.Web.UI.WebControls.LinkButton
        tmp4 = __BuildControlSaveCloseButton
        __parser.AddParsedSubObject(tmp4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        ' Validators and the ValidationSummary are added after the save buttons but still inside
        ' MainPanel. They render at this position in the panel.
        Dim tmp5 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        tmp5 = __BuildControlRegularExpressionValidator1
        __parser.AddParsedSubObject(tmp5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp6 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        tmp6 = __BuildControlRegularExpressionValidator2
        __parser.AddParsedSubObject(tmp6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp7 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        tmp7 = __BuildControlRegularExpressionValidator3
        __parser.AddParsedSubObject(tmp7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp8 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        tmp8 = __BuildControlRegularExpressionValidator4
        __parser.AddParsedSubObject(tmp8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp9 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        tmp9 = __BuildControlRegularExpressionValidator5
        __parser.AddParsedSubObject(tmp9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp10 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        tmp10 = __BuildControlRegularExpressionValidator6
        __parser.AddParsedSubObject(tmp10)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp11 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        tmp11 = __BuildControlRegularExpressionValidator7
        __parser.AddParsedSubObject(tmp11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp12 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        tmp12 = __BuildControlRequiredFieldValidator1
        __parser.AddParsedSubObject(tmp12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp13 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        tmp13 = __BuildControlRequiredFieldValidator2
        __parser.AddParsedSubObject(tmp13)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp14 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        tmp14 = __BuildControlRequiredFieldValidator3
        __parser.AddParsedSubObject(tmp14)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp15 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        tmp15 = __BuildControlRequiredFieldValidator4
        __parser.AddParsedSubObject(tmp15)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        ' The summary is added last, after all eleven validators, so it renders below them.
        Dim tmp16 As Global.System.Web.UI.WebControls.ValidationSummary
        tmp16 = __BuildControlValidationSummary1
        __parser.AddParsedSubObject(tmp16)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHiddenGoogleSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.HiddenGoogleSecretKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HiddenGoogleSecretKey"
        ' display:none only hides the box in the browser. It is still rendered and its value is
        ' posted with the form.
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = __ctrl
        __ctrl.ID = "PopUpMessage"
        ' Only the id and class are set here. Any content or visibility for this div must be
        ' supplied after the tree is built.
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "))
        Dim tmp As Global.Telerik.Web.UI.RadScriptManager
        ' The script manager is the first control in the form, ahead of RadAjaxManager and
        ' MainPanel. Those AJAX controls need it to exist before them.
        tmp = __BuildControlRadScriptManager1
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "))
        Dim tmp0 As Global.Telerik.Web.UI.RadAjaxManager
        tmp0 = __BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(tmp0)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <div id=""outerPageContainer"" class=""outerPageContain"& _ 
                "er"">    "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        Dim tmp1 As Global.Telerik.Web.UI.RadAjaxPanel
        tmp1 = __BuildControlMainPanel
        __parser.AddParsedSubObject(tmp1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "))
        ' This box is a child of form1 but sits outside MainPanel, so it takes part in full-form
        ' posts independently of the panel's contents.
        Dim tmp2 As Global.System.Web.UI.WebControls.TextBox
        tmp2 = __BuildControlHiddenGoogleSecretKey
        __parser.AddParsedSubObject(tmp2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "))
        Dim tmp3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        tmp3 = __BuildControlPopUpMessage
        __parser.AddParsedSubObject(tmp3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "))
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.preferences_default_aspx)
        ' Set on the page before any child control exists, so view state is encrypted whether or
        ' not a control requests it.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is initialized before any control is created, so controls built below see the
        ' request's culture.
        Me.InitializeCulture
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<!DOCTYPE html>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<html xmlns="""& _ 
                "http://www.w3.org/1999/xhtml"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
        Dim tmp As Global.System.Web.UI.HtmlControls.HtmlHead
        tmp = __BuildControlHead1
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<body>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "))
        Dim tmp0 As Global.System.Web.UI.HtmlControls.HtmlForm
        tmp0 = __BuildControlform1
        __parser.AddParsedSubObject(tmp0)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"</body>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"</html>"))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize
        Me.SetStringResourcePointer(Global.ASP.preferences_default_aspx.__stringResource, 0)
        __BuildControlTree(Me)
        ' Registers the shared dependency list with this page instance. The list lives in a shared
        ' field, so every instance registers the same files.
        Me.AddWrappedFileDependencies(Global.ASP.preferences_default_aspx.__fileDependencies)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed value that identifies this page type. View state produced by this page is tied
        ' to it, so a different value will not accept view state from pages already rendered.
        Return 1180367984
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
''' <summary>
''' The constructor is private and the class has only shared members, so it is never instantiated.
''' It exists to create the page.
''' </summary>
Friend Class FastObjectFactory_app_web_default_aspx_475a53d1
    
    Private Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Returns a new page object on each call, so no control state is shared between requests.
    ''' </summary>
    Public Shared Function Create_ASP_preferences_default_aspx() As Object
        Return New Global.ASP.preferences_default_aspx
    End Function
End Class
End Namespace
