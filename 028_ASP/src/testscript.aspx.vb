' Builds the server control tree for a page that collects host and credential fields, a script
' editor area and an output box, and offers Run Script, Clear Results, Save and Close buttons. The
' constructor fills two pieces of shared state once: the string resource that holds most of the
' static markup, and the page's two file dependencies. FrameworkInitialize then points the page at
' that resource, builds the tree and registers the dependencies, in that order. Each builder
' function creates one control, stores it in a field that this class does not declare, and appends
' its children in render order. Three AJAX settings name the controls refreshed after the Save,
' Run Script and Clear Results buttons post back asynchronously.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    ''' <summary>
    ''' Page type served for the path set in the constructor. The control fields its builders
    ''' assign, such as Literal1, Hosts or Results, are not declared in this class, so they must
    ''' come from the inherited base class. That means each builder writes into an inherited field,
    ''' and code in the base class sees the same instances this tree renders.
    ''' </summary>
    Public Class passwords_validationscripts_testscript_aspx
        Inherits Global.passwords_validationscripts_testscript

        ''' <summary>
        ''' Shared by every instance in the application domain. It stays False until the first
        ''' constructor run finishes the one-time setup, and after that every later instance skips
        ''' it.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the static markup chunks. FrameworkInitialize hands it to
        ''' SetStringResourcePointer, and every CreateResourceBasedLiteralControl and
        ''' WriteUTF8ResourceString call below reads a span of it by offset and length.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the two files this page depends on. The constructor builds it once, and
        ''' FrameworkInitialize registers it again on each new instance.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance, outside the shared-init check, because the path belongs to
            ' this object rather than to shared state. The leading ~ makes it relative to the
            ' application root.
            Me.AppRelativeVirtualPath = "~/passwords/validationscripts/testscript.aspx"
            ' Only the first instance reads the resource and builds the dependency list. The flag
            ' is set last, after both shared fields have been filled.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' In Visual Basic the number in the declaration is the upper index, so
                ' dependencies(1) holds two strings at indices 0 and 1: the markup file and its
                ' code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/validationscripts/testscript.aspx"
                dependencies(1) = "~/passwords/validationscripts/testscript.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of page events by method name. A handler such
        ''' as one named Page_Load therefore runs only if it is attached explicitly, for example
        ''' with a Handles clause.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the stylesheet link, which is the first child of the head. HtmlLink resolves the
        ''' ~ in Href against the application root when it renders, so the link still points to the
        ''' right place whatever folder the page sits in.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type are set through IAttributeAccessor, so they render as plain attributes
            ' on the link tag with exactly these values.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' Creates a Literal with no Text. It renders nothing unless other code gives it text
        ''' before rendering. Its place in the head, between two resource chunks, fixes where that
        ''' text would appear.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLiteral1() As Literal
            Dim ctrl As New Literal()
            Literal1 = ctrl
            ctrl.ID = "Literal1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Creates a code block whose output comes from the render delegate below rather than from
        ''' child controls. Nothing inside it is fixed when the tree is built, so the session value
        ''' it writes is read again each time the block renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes three pieces in order: resource bytes from offset 0 for 1441, then the session
        ''' value, then from offset 1441 for 2086. The two chunks are adjacent (0 + 1441 = 1441) and
        ''' end at 1441 + 2086 = 3527, exactly where the head's next resource chunk begins. The
        ''' session value therefore lands at one fixed point inside one continuous span of markup.
        ''' </summary>
        Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 1441, True)
            ' Session returns Object. When the key is absent the value is Nothing, writing Nothing
            ' adds no text, and the two chunks then render back to back.
            __w.Write(Session("PassiveNode"))
            Me.WriteUTF8ResourceString(__w, 1441, 2086, True)
        End Sub

        ''' <summary>
        ''' Creates a title element with no text. It renders empty unless its Text is set by other
        ''' code before render.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        ''' <summary>
        ''' Added as the head's last child, so any Text that other code gives it renders after the
        ''' title, just before the closing head tag.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the head, adding children in the order they render. The resource chunks chain
        ''' without gaps: 3527 for 320 ends at 3847, and 3847 for 841 ends at 4688, where
        ''' InstanceNameDiv's chunk starts. Each offset is the previous offset plus its length, and
        ''' each one is absolute within the shared resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            ' AddParsedSubObject appends to the container's children, so the order of these calls
            ' is the order of the rendered HTML. The same pattern is used by every container
            ' builder below.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3527, 320, True))
            parser.AddParsedSubObject(__BuildControlLiteral1())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3847, 841, True))
            parser.AddParsedSubObject(__BuildControlRadCodeBlock2())
            parser.AddParsedSubObject(__BuildControl__control3())
            parser.AddParsedSubObject(__BuildControllitHead())
            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the script manager that the AJAX controls depend on. AsyncPostBackTimeout is
        ''' measured in seconds, so 3600 lets one partial postback run for up to an hour.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        ''' <summary>
        ''' Target refreshed after the Save button's asynchronous postback: the button itself.
        ''' Inline render mode wraps the refreshed markup in a span instead of a div, so the wrapper
        ''' does not add a line break around the control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SaveButton"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Gives the Save setting a single updated control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control7())
        End Sub

        ''' <summary>
        ''' Setting keyed by the string SaveButton. The manager matches AjaxControlID to a control
        ''' ID at run time, so if the button's ID changes without this string changing, the setting
        ''' no longer applies to it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "SaveButton"
            __BuildControl__control6(ctrl.UpdatedControls)
            Return ctrl
        End Function

        ''' <summary>
        ''' First of the three targets refreshed after a Run Script postback: the Run Script button
        ''' itself.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RunScriptButton"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Second Run Script target: ResultsDiv, the container of the output box. It is refreshed
        ''' as a whole, together with its contents.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "ResultsDiv"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Third Run Script target: the Results text box itself, listed in addition to the
        ''' ResultsDiv that contains it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "Results"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the three Run Script targets in a fixed order: button, ResultsDiv, Results.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control10())
            __ctrl.Add(__BuildControl__control11())
            __ctrl.Add(__BuildControl__control12())
        End Sub

        ''' <summary>
        ''' Setting keyed by the string RunScriptButton. It uses the same run-time ID matching as
        ''' the Save setting, so the string must track the button's ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RunScriptButton"
            __BuildControl__control9(ctrl.UpdatedControls)
            Return ctrl
        End Function

        ''' <summary>
        ''' First Clear Results target: the Clear Results button itself.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "ClearResultsButton"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Same container, ResultsDiv, as the Run Script setting, so both buttons refresh the same
        ''' output area.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "ResultsDiv"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Results again, mirroring the Run Script list. If the output controls change, both lists
        ''' must change together, or one button's postback will stop refreshing them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "Results"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the three Clear Results targets in the same order as Run Script: button,
        ''' ResultsDiv, Results.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control15())
            __ctrl.Add(__BuildControl__control16())
            __ctrl.Add(__BuildControl__control17())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "ClearResultsButton"
            __BuildControl__control14(ctrl.UpdatedControls)
            Return ctrl
        End Function

        ''' <summary>
        ''' Registers the three settings: Save, Run Script, Clear Results. A control not named as an
        ''' initiator here, such as the Close button, has no setting of its own in this manager.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            __ctrl.Add(__BuildControl__control5())
            __ctrl.Add(__BuildControl__control8())
            __ctrl.Add(__BuildControl__control13())
        End Sub

        ''' <summary>
        ''' Creates the AJAX manager. ApplyStyleSheetSkin runs before any property is set, so values
        ''' assigned afterwards override the theme skin's values. Every builder that calls it keeps
        ''' this same order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' The timeout is added as a raw string attribute through IAttributeAccessor, unlike
            ' the script manager above, where 3600 is assigned to a typed property.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' Fills the manager's AjaxSettings collection in place, so the three settings belong
            ' to this instance.
            __BuildControl__control4(ctrl.AjaxSettings)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header image in the main panel. Its ~ URL is resolved against the application root, and
        ''' Baseline alignment lines the icon up with the text beside it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-powershell-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        ''' <summary>
        ''' Server div with no children. It renders as an empty div unless other code adds content,
        ''' and its ID and field make it reachable from the base class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControleditor() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            editor = ctrl
            ctrl.ID = "editor"
            Return ctrl
        End Function

        ''' <summary>
        ''' Multi-line box with 5 visible rows for the host list. It is the only field placed
        ''' outside a row div, so it is always present in the panel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHosts() As TextBox
            Dim ctrl As New TextBox()
            Hosts = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Hosts"
            ' UnitType.Percentage makes this 100 percent of the containing element, not 100
            ' pixels. The same width is used for every text field below.
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.TextMode = TextBoxMode.MultiLine
            ctrl.Rows = 5
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlInstanceName() As TextBox
            Dim ctrl As New TextBox()
            InstanceName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "InstanceName"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Field rows share one shape: a resource chunk with the opening markup (here 4688 for
        ''' 522), the input, then a literal that closes the td, tr and table the chunk opened.
        ''' Because the whole row is a single server div, setting that div's Visible to False
        ''' removes the caption markup, the input and the table from the output together.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlInstanceNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            InstanceNameDiv = ctrl
            ctrl.ID = "InstanceNameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4688, 522, True))
            parser.AddParsedSubObject(__BuildControlInstanceName())
            ' These closing tags must match the table opened in the chunk above. If one side
            ' changes without the other, the layout of every row after this one breaks.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTitle() As TextBox
            Dim ctrl As New TextBox()
            Title = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Title"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' The chunk starts at 5210 = 4688 + 522, directly after InstanceNameDiv's chunk. This
        ''' row's input is the field named Title, a TextBox.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTitleDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            TitleDiv = ctrl
            ctrl.ID = "TitleDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5210, 514, True))
            parser.AddParsedSubObject(__BuildControlTitle())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlURL() As TextBox
            Dim ctrl As New TextBox()
            URL = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URL"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 5724 = 5210 + 514, the end of TitleDiv's opening markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlURLDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            URLDiv = ctrl
            ctrl.ID = "URLDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5724, 512, True))
            parser.AddParsedSubObject(__BuildControlURL())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Port is a plain TextBox with no numeric mode or validator in this tree, so any text the
        ''' user types posts back unchanged.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPort() As TextBox
            Dim ctrl As New TextBox()
            Port = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Port"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 6236 = 5724 + 512.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPortDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PortDiv = ctrl
            ctrl.ID = "PortDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6236, 513, True))
            parser.AddParsedSubObject(__BuildControlPort())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSQLPort() As TextBox
            Dim ctrl As New TextBox()
            SQLPort = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SQLPort"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 6749 = 6236 + 513. Like Port, SQLPort has no input restriction in this tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSQLPortDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            SQLPortDiv = ctrl
            ctrl.ID = "SQLPortDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6749, 517, True))
            parser.AddParsedSubObject(__BuildControlSQLPort())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFQDN() As TextBox
            Dim ctrl As New TextBox()
            FQDN = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FQDN"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 7266 = 6749 + 517.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFQDNDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            FQDNDiv = ctrl
            ctrl.ID = "FQDNDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7266, 520, True))
            parser.AddParsedSubObject(__BuildControlFQDN())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUsername() As TextBox
            Dim ctrl As New TextBox()
            Username = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Username"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 7786 = 7266 + 520.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUsernameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            UsernameDiv = ctrl
            ctrl.ID = "UsernameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7786, 517, True))
            parser.AddParsedSubObject(__BuildControlUsername())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The only server Label inside a row. It has no Text here, so its caption renders empty
        ''' unless other code sets it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Label() As Label
            Dim ctrl As New Label()
            GenericField1Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1Label"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1() As TextBox
            Dim ctrl As New TextBox()
            GenericField1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Splits its opening markup into two chunks around the label. 8303 for 383 ends at 8686,
        ''' and 8686 for 277 ends at 8963, where GenericField2Div's chunk begins. The chunk length
        ''' therefore includes the caption markup that other rows carry in a single chunk.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField1Div = ctrl
            ctrl.ID = "GenericField1Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8303, 383, True))
            parser.AddParsedSubObject(__BuildControlGenericField1Label())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8686, 277, True))
            parser.AddParsedSubObject(__BuildControlGenericField1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2() As TextBox
            Dim ctrl As New TextBox()
            GenericField2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Rows 2 to 9 each take 524 units of opening markup, so their offsets step by 524: 8963,
        ''' 9487, 10011, 10535, 11059, 11583, 12107, 12631.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField2Div = ctrl
            ctrl.ID = "GenericField2Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8963, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3() As TextBox
            Dim ctrl As New TextBox()
            GenericField3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 9487 = 8963 + 524.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField3Div = ctrl
            ctrl.ID = "GenericField3Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9487, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField3())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4() As TextBox
            Dim ctrl As New TextBox()
            GenericField4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField4"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 10011 = 9487 + 524.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField4Div = ctrl
            ctrl.ID = "GenericField4Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10011, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField4())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5() As TextBox
            Dim ctrl As New TextBox()
            GenericField5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField5"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 10535 = 10011 + 524.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField5Div = ctrl
            ctrl.ID = "GenericField5Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10535, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField5())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6() As TextBox
            Dim ctrl As New TextBox()
            GenericField6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField6"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 11059 = 10535 + 524.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField6Div = ctrl
            ctrl.ID = "GenericField6Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11059, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField6())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7() As TextBox
            Dim ctrl As New TextBox()
            GenericField7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField7"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 11583 = 11059 + 524.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField7Div = ctrl
            ctrl.ID = "GenericField7Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11583, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField7())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8() As TextBox
            Dim ctrl As New TextBox()
            GenericField8 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField8"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 12107 = 11583 + 524.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField8Div = ctrl
            ctrl.ID = "GenericField8Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12107, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField8())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9() As TextBox
            Dim ctrl As New TextBox()
            GenericField9 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField9"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 12631 = 12107 + 524, the last of the 524-long chunks.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField9Div = ctrl
            ctrl.ID = "GenericField9Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12631, 524, True))
            parser.AddParsedSubObject(__BuildControlGenericField9())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10() As TextBox
            Dim ctrl As New TextBox()
            GenericField10 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField10"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Its chunk is 525 long, one more than rows 2 to 9, and starts at 13155 = 12631 + 524. The
        ''' next row therefore starts at 13155 + 525 = 13680.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField10Div = ctrl
            ctrl.ID = "GenericField10Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13155, 525, True))
            parser.AddParsedSubObject(__BuildControlGenericField10())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Password mode renders the input without its current Text. After any postback the box
        ''' shows empty, and the user must type the value again, although the value posted with that
        ''' request is still readable on the server.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCurrentPassword() As TextBox
            Dim ctrl As New TextBox()
            CurrentPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CurrentPassword"
            ctrl.TextMode = TextBoxMode.Password
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 13680, as computed from the row above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCurrentPasswordDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            CurrentPasswordDiv = ctrl
            ctrl.ID = "CurrentPasswordDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13680, 525, True))
            parser.AddParsedSubObject(__BuildControlCurrentPassword())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCOMPlusName() As TextBox
            Dim ctrl As New TextBox()
            COMPlusName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "COMPlusName"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 14205 = 13680 + 525.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCOMPlusNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            COMPlusNameDiv = ctrl
            ctrl.ID = "COMPlusNameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14205, 521, True))
            parser.AddParsedSubObject(__BuildControlCOMPlusName())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlApplicationPoolName() As TextBox
            Dim ctrl As New TextBox()
            ApplicationPoolName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ApplicationPoolName"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 14726 = 14205 + 521. Its length is 530, the longest of the single-chunk rows
        ''' apart from the two privileged-account rows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlApplicationPoolNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ApplicationPoolNameDiv = ctrl
            ctrl.ID = "ApplicationPoolNameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14726, 530, True))
            parser.AddParsedSubObject(__BuildControlApplicationPoolName())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlServiceName() As TextBox
            Dim ctrl As New TextBox()
            ServiceName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ServiceName"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 15256 = 14726 + 530.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlServiceNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ServiceNameDiv = ctrl
            ctrl.ID = "ServiceNameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15256, 521, True))
            parser.AddParsedSubObject(__BuildControlServiceName())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTaskName() As TextBox
            Dim ctrl As New TextBox()
            TaskName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TaskName"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 15777 = 15256 + 521.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTaskNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            TaskNameDiv = ctrl
            ctrl.ID = "TaskNameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15777, 518, True))
            parser.AddParsedSubObject(__BuildControlTaskName())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Single-select combo box (CheckBoxes False) with the Metro skin. The drop-down opens 304
        ''' pixels wide and scrolls once its list passes 300 pixels in height, and NoWrap keeps each
        ''' item on one line.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOperatingSystems() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            OperatingSystems = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "OperatingSystems"
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ' With AutoPostBack False a change of selection does not post back. The chosen item
            ' reaches the server only with the next postback raised by a button, and
            ' CausesValidation False means this control never triggers validation on its own.
            ctrl.AutoPostBack = False
            ctrl.MaxHeight = New Unit(300.0R, UnitType.Pixel)
            ctrl.CausesValidation = False
            ctrl.CheckBoxes = False
            ctrl.DropDownWidth = New Unit(304.0R, UnitType.Pixel)
            ctrl.NoWrap = True
            ' EmptyMessage shows while nothing is selected. No items are added in this tree, so
            ' the list is empty until other code fills it.
            ctrl.EmptyMessage = "-- Select OS --"
            Return ctrl
        End Function

        ''' <summary>
        ''' Unlike the text rows, this one closes with a second resource chunk instead of a literal.
        ''' 16295 + 525 = 16820, and 16820 for 290 ends at 17110, where DependenciesDiv's chunk
        ''' starts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOperatingSystemDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            OperatingSystemDiv = ctrl
            ctrl.ID = "OperatingSystemDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16295, 525, True))
            parser.AddParsedSubObject(__BuildControlOperatingSystems())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16820, 290, True))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDependencies() As TextBox
            Dim ctrl As New TextBox()
            Dependencies = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Dependencies"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 17110, right after the operating-system row's closing chunk.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDependenciesDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            DependenciesDiv = ctrl
            ctrl.ID = "DependenciesDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17110, 521, True))
            parser.AddParsedSubObject(__BuildControlDependencies())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivilegedAccountUserName() As TextBox
            Dim ctrl As New TextBox()
            PrivilegedAccountUserName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PrivilegedAccountUserName"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 17631 = 17110 + 521.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivilegedAccountUserNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PrivilegedAccountUserNameDiv = ctrl
            ctrl.ID = "PrivilegedAccountUserNameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17631, 536, True))
            parser.AddParsedSubObject(__BuildControlPrivilegedAccountUserName())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Second password-mode field. It follows the same rule as CurrentPassword: it comes back
        ''' empty after every postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivilegedAccountPassword() As TextBox
            Dim ctrl As New TextBox()
            PrivilegedAccountPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PrivilegedAccountPassword"
            ctrl.TextMode = TextBoxMode.Password
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk at 18167 = 17631 + 536.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivilegedAccountPasswordDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PrivilegedAccountPasswordDiv = ctrl
            ctrl.ID = "PrivilegedAccountPasswordDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18167, 536, True))
            parser.AddParsedSubObject(__BuildControlPrivilegedAccountPassword())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The first item has Selected set, so it is the default choice when the list first
        ''' renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As ListItem
            Dim item As New ListItem()
            item.Value = "OpenSSH"
            item.Selected = True
            item.Text = "OpenSSH"
            Return item
        End Function

        ''' <summary>
        ''' The second item is left unselected, so the default stays on the first item until the
        ''' user picks otherwise.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As ListItem
            Dim item As New ListItem()
            item.Value = "Putty"
            item.Text = "Putty"
            Return item
        End Function

        ''' <summary>
        ''' Items are added in display order, and with horizontal repeat they render left to right
        ''' in this order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(__BuildControl__control19())
            __ctrl.Add(__BuildControl__control20())
        End Sub

        ''' <summary>
        ''' Horizontal radio list with two options. AutoPostBack is False, so switching options
        ''' sends nothing until a button posts the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlKeyType() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            KeyType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "KeyType"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.AutoPostBack = False
            __BuildControl__control18(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Opening chunk 18703 for 517, then the list, then a closing chunk 19220 for 290 that ends
        ''' at 19510, where the next row starts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlKeyTypeDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            KeyTypeDiv = ctrl
            ctrl.ID = "KeyTypeDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18703, 517, True))
            parser.AddParsedSubObject(__BuildControlKeyType())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19220, 290, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Password mode hides the typed text and drops it from the page after postback.
        ''' Autocomplete is switched off both through AutoCompleteType and through an explicit
        ''' autocomplete attribute, so the browser is asked neither to store nor to suggest the
        ''' value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassPhrase() As TextBox
            Dim ctrl As New TextBox()
            PassPhrase = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PassPhrase"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return ctrl
        End Function

        ''' <summary>
        ''' Holds the PassPhrase box despite the div's longer name. Its chunk starts at 19510.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivilegedAccountPassPhraseDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PrivilegedAccountPassPhraseDiv = ctrl
            ctrl.ID = "PrivilegedAccountPassPhraseDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19510, 519, True))
            parser.AddParsedSubObject(__BuildControlPassPhrase())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    </tr>" & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Ten-row multi-line box with autocomplete off. It is not in password mode, so unlike the
        ''' password fields its text is written back into the page after a postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivateKey() As TextBox
            Dim ctrl As New TextBox()
            PrivateKey = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PrivateKey"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.TextMode = TextBoxMode.MultiLine
            ctrl.Rows = 10
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return ctrl
        End Function

        ''' <summary>
        ''' Chunk 20029 = 19510 + 519. Its closing chunk 20549 for 290 ends at 20839, the offset of
        ''' the main panel's first resource chunk.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivilegedAccountPrivKeyDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PrivilegedAccountPrivKeyDiv = ctrl
            ctrl.ID = "PrivilegedAccountPrivKeyDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20029, 520, True))
            parser.AddParsedSubObject(__BuildControlPrivateKey())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20549, 290, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Output box. Its starting text is what the page shows before any run, and the Courier New
        ''' style gives every character the same width.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlResults() As TextBox
            Dim ctrl As New TextBox()
            Results = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Results"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ' A percentage height works only if the parent has a height, which is why ResultsDiv
            ' carries height: 100%.
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.TextMode = TextBoxMode.MultiLine
            ctrl.Text = "Waiting for script to be run..."
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Courier New';")
            Return ctrl
        End Function

        ''' <summary>
        ''' Container listed as a refresh target by both the Run Script and Clear Results settings.
        ''' Its inline height style lets the Results box fill it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlResultsDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ResultsDiv = ctrl
            ctrl.ID = "ResultsDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                 "))
            parser.AddParsedSubObject(__BuildControlResults())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Wrapper around ResultsDiv with only whitespace beside it. It is not itself an AJAX
        ''' target, so refreshes happen inside it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOutputDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            OutputDiv = ctrl
            ctrl.ID = "OutputDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            parser.AddParsedSubObject(__BuildControlResultsDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' AJAX panel holding the header image, editor div, host box and every field row, in page
        ''' order. Resource chunks chain through it: 20839 for 762 ends at 21601, 21601 for 1123
        ''' ends at 22724, and 22724 for 351 ends at 23075.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.CssClass = "mainPanel"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            "))
            parser.AddParsedSubObject(__BuildControlImage2())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20839, 762, True))
            parser.AddParsedSubObject(__BuildControleditor())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21601, 1123, True))
            parser.AddParsedSubObject(__BuildControlHosts())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22724, 351, True))
            ' Each row reads its chunk by absolute offset, and the literals between rows hold only
            ' line breaks and spaces. Reordering whole rows here therefore changes the page layout
            ' without disturbing any offset.
            parser.AddParsedSubObject(__BuildControlInstanceNameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlTitleDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlURLDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlPortDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlSQLPortDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                             "))
            parser.AddParsedSubObject(__BuildControlFQDNDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlUsernameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField1Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField2Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField3Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField4Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField5Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField6Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField7Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField8Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField9Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlGenericField10Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlCurrentPasswordDiv())
            parser.AddParsedSubObject(New LiteralControl("                                                                                                                     " & vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlCOMPlusNameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlApplicationPoolNameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlServiceNameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlTaskNameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlOperatingSystemDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlDependenciesDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlPrivilegedAccountUserNameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlPrivilegedAccountPasswordDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlKeyTypeDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlPrivilegedAccountPassPhraseDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControlPrivilegedAccountPrivKeyDiv())
            ' After the last row, 23075 for 564 ends at 23639. The output area follows, and then
            ' 23639 for 284 ends at 23923, where RadCodeBlock1's chunk begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23075, 564, True))
            parser.AddParsedSubObject(__BuildControlOutputDiv())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23639, 284, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden red label with no text. Visible False means it is not rendered at all, so the
        ''' browser gets nothing until other code sets Text and makes it visible.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPermissionLabel() As Label
            Dim ctrl As New Label()
            PermissionLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PermissionLabel"
            ctrl.Text = ""
            ctrl.Visible = False
            ctrl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
            Return ctrl
        End Function

        ''' <summary>
        ''' Run Script link. Its click is routed by the Run Script AJAX setting, which refreshes the
        ''' button and the output area.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRunScriptButton() As LinkButton
            Dim ctrl As New LinkButton()
            RunScriptButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RunScriptButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Run Script"
            ' The client handler runs in the browser before the postback. The script does not
            ' return the call's value, so it cannot cancel the postback by returning false.
            ctrl.OnClientClick = "ProcessRun();"
            Return ctrl
        End Function

        ''' <summary>
        ''' Clear Results link with no client script. Every click posts back, and its setting
        ''' refreshes the same targets as Run Script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlClearResultsButton() As LinkButton
            Dim ctrl As New LinkButton()
            ClearResultsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ClearResultsButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Clear Results"
            Return ctrl
        End Function

        ''' <summary>
        ''' Save link. Its setting refreshes only the button itself, so output controls stay as they
        ''' are after a save.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim ctrl As New LinkButton()
            SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Save"
            ctrl.OnClientClick = "ProcessSave();"
            Return ctrl
        End Function

        ''' <summary>
        ''' Close link. It is not an initiator in any AJAX setting, and its right margin spaces it
        ''' from the page edge.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Close"
            ctrl.OnClientClick = "CloseWindow();"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 25px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Code block with one static chunk, 23923 for 899. Unlike RadCodeBlock2, its content is
        ''' fixed when the tree is built, not at render time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23923, 899, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden with CSS instead of Visible = False. The textarea still renders inside the form,
        ''' so its value posts back with every submit.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHiddenScript() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            HiddenScript = ctrl
            ctrl.ID = "HiddenScript"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden the same way and for the same reason: its value keeps posting back while the user
        ''' cannot see it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptName() As TextBox
            Dim ctrl As New TextBox()
            ScriptName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ScriptName"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the form. The script manager is added first because controls that need it must
        ''' come after it on the page. Then come the AJAX manager, the main panel, the footer with
        ''' the label and four links, the code block, and the two hidden fields.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""outerPageContainer"" class=""paddingContainer"" style=""padding: 0px; margin: 0px;"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlMainPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        <div class=""popupFooter"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlPermissionLabel())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "            <img id=""LoadingImage"" src=""/images/loading2.gif"" style=""margin-bottom: -3px; padding-right: 3px; display: none;"" />" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlRunScriptButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlClearResultsButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlSaveButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlCancelButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlHiddenScript())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlScriptName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the page's top-level children: the doctype and opening html, the head, the body
        ''' with the form, and the closing tags.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_validationscripts_testscript_aspx)
            ' Always encrypts view state, whatever the controls request. The page's view state
            ' contains the field values, including the key text.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Runs before any control is created, so culture-dependent work during the build sees
            ' the page's culture.
            InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlform1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        ''' <summary>
        ''' Order matters: the base setup runs first, the resource pointer is set before the tree is
        ''' built because every resource-based literal reads from it, and the dependencies are
        ''' registered last.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the shared two-file list from the constructor with this instance.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' Returns a fixed number, so every instance of this page type reports the same value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -173632616
        End Function

        ''' <summary>
        ''' Only passes the request to the base implementation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
