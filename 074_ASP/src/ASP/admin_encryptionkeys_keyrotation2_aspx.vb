Imports System.Globalization
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP

    ''' <summary>
    ''' This class builds the control tree of keyrotation2.aspx on top of the code-behind class.
    ''' Each control created here is stored in the matching WithEvents field declared there.
    ''' </summary>
    Public Class admin_encryptionkeys_keyrotation2_aspx
        Inherits Global.admin_encryptionkeys_keyrotation2

        ''' <summary>
        ''' These shared values are loaded by the first instance in the application domain. Later
        ''' instances reuse them without reading them again.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' The handle that ReadStringResource returns, kept as an untyped Object and shared by
        ''' every instance of the page in the application domain. On each request
        ''' FrameworkInitialize passes it to SetStringResourcePointer. All three
        ''' CreateResourceBasedLiteralControl calls read their text through it, so the offsets and
        ''' lengths they pass only have meaning against this one resource.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' The wrapped form of the two virtual paths listed in the constructor. It is built once
        ''' and then reused: after the control tree is complete, every request passes this same
        ''' object to AddWrappedFileDependencies in FrameworkInitialize. Adding or removing a
        ''' tracked file therefore means changing the array in the constructor, not
        ''' FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' A new instance is created for each request the page handles, so this constructor runs
        ''' once per request. Only its first pass in the application domain does the shared loading.
        ''' Later passes just set the virtual path and skip the rest.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' The page's TemplateSourceDirectory comes from this path, so a relative URL that
            ' starts with neither a slash nor ~ would resolve against the admin/encryptionkeys
            ' folder. The value must name the real location of the markup file.
            Me.AppRelativeVirtualPath = "~/admin/encryptionkeys/keyrotation2.aspx"
            ' The flag is written only after both shared fields have been filled, so an instance
            ' that finds it True can use __stringResource and __fileDependencies directly. If
            ' ReadStringResource or GetWrappedFileDependencies throws, the flag stays False and
            ' the next instance attempts the whole load again.
            If Not __initialized Then
                ' ReadStringResource returns the page's stored text as an opaque object, and
                ' nothing in this class inspects it. Its only consumers are
                ' SetStringResourcePointer and the resource literal controls, which copy
                ' characters out of it by offset and length.
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives two elements, indexes 0 and 1, one for the markup file
                ' and one for the code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/encryptionkeys/keyrotation2.aspx"
                dependencies(1) = "~/admin/encryptionkeys/keyrotation2.aspx.vb"
                ' GetWrappedFileDependencies converts the array of virtual paths into the form
                ' that AddWrappedFileDependencies accepts later. Both the markup file and its code
                ' file are listed, so there is a dependency on each of them and not only on the
                ' file named by the request.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic event wiring. Handlers named like Page_Load are not
        ''' attached by name and must be hooked up with Handles or AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlControls.HtmlLink
            ' The head links get neither an ID nor a field, so code-behind can reach them only by
            ' walking Head1.Controls. Their position in that collection is fixed by the order in
            ' which __BuildControlHead1 adds them.
            Dim __ctrl As New HtmlControls.HtmlLink()
            ' HtmlLink exposes only Href as a typed property, so rel and type have to go through
            ' IAttributeAccessor. They land in the control's Attributes collection and are written
            ' out as ordinary attributes of the link element.
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' The ~ prefix is resolved when the link renders. For an application mounted at /app
            ' the favicon becomes /app/images/favicon.ico, and for an application at the site root
            ' it becomes /images/favicon.ico.
            __ctrl.Href = "~/images/favicon.ico"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlControls.HtmlLink
            Dim __ctrl As New HtmlControls.HtmlLink()
            ' Here Href is set before rel and type, the reverse of the favicon link, and the order
            ' makes no difference because all three are written only when the link renders. The
            ' stylesheet comes before the scripts and the later head content, so any style rules
            ' added further down win over it at equal specificity.
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlControls.HtmlTitle
            Dim __ctrl As New HtmlControls.HtmlTitle()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' HtmlTitle writes its child controls between the title tags, so the page title is
            ' this single literal. A LiteralControl applies no encoding, so any markup characters
            ' placed in this text would reach the browser unchanged.
            __parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As WebControls.Literal
            Dim __ctrl As New WebControls.Literal()
            ' Assigning the field declared in the code-behind class is what lets page code reach
            ' this literal as litHead. Literal.Text starts as Nothing, and a Literal with no text
            ' renders nothing, so this control adds no output unless page code gives it text
            ' before rendering. In its default mode the text is written without encoding, so
            ' whatever page code puts here is emitted as raw head markup.
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim __ctrl As New RadCodeBlock()
            ' The code block gets a field of its own. Its only child is the resource slice at
            ' offset 0 of length 1173. That slice renders at the end of the head, after the
            ' 1638-character block, because the code block is the last child added to Head1. The
            ' third argument, True, declares the slice as ASCII-only text.
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' The two numbers are an offset and a length into the page's string resource. The
            ' blocks used here are contiguous: 0 plus 1173 gives 1173, 1173 plus 1638 gives 2811,
            ' and 2811 plus 380 gives 3191. Changing the length of one block therefore shifts the
            ' offsets of every block after it.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 1173, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' HtmlHead registers itself as Page.Header when it initializes, so code that goes through
        ''' the page, such as setting Page.Title or adding controls to Page.Header, works on this
        ''' control. A page may hold only one server-side head.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlControls.HtmlHead
            ' Head children render in the order they are added: favicon, stylesheet, the two
            ' scripts, title, litHead, the resource block and RadCodeBlock1.
            Dim __ctrl As New HtmlControls.HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlControls.HtmlLink = Me.__BuildControl__control2()
            Dim __ctrl2 As HtmlControls.HtmlLink
            Dim __ctrl3 As HtmlControls.HtmlTitle
            Dim __ctrl4 As WebControls.Literal
            Dim __ctrl5 As RadCodeBlock
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            ' These script paths begin with a slash, so they resolve from the site root. The ~
            ' links above, by contrast, resolve from the application root.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            __ctrl3 = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__ctrl4)
            ' This block starts at 1173, exactly where the RadCodeBlock1 text (0, 1173) ends, and
            ' the MainPanel block starts at 2811, which is 1173 + 1638.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1173, 1638, True))
            __ctrl5 = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl5)
            Return __ctrl
        End Function

        ''' <summary>
        ''' RadScriptManager derives from the ASP.NET ScriptManager, and a page may hold only one
        ''' script manager. Apart from the timeout it keeps its defaults, so EnablePartialRendering
        ''' stays True.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim __ctrl As New RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            ' The timeout is in seconds, so 3600 gives each asynchronous postback one hour to
            ' finish. A single step that re-encrypts a large table must complete within that hour,
            ' or the client abandons the request while the server may keep working.
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        ''' <summary>
        ''' Each setting gets its own AjaxUpdatedControl object for every target. ControlID is only
        ''' a string, matched against control IDs when the manager sets up its updates. Renaming
        ''' StatusLabel therefore means changing this value and the same value in the other 30
        ''' settings that list it, 31 in all. The same count applies to RadGrid1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "BeginUpgradeButton"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Refreshing RadGrid1 sends back its complete current markup, not only the rows that
        ''' changed. Any rebinding done on the server during the request therefore reaches the
        ''' browser in full, including the page of rows the grid is currently showing.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' AjaxSetting.UpdatedControls is filled in place: the setting's own collection is passed
        ''' in, and each new AjaxUpdatedControl is appended to it. For this setting the list ends up
        ''' as StatusLabel, BeginUpgradeButton, RadGrid1. Every other setting on the page lists only
        ''' StatusLabel and RadGrid1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control9()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxUpdatedControl = Me.__BuildControl__control10()
            __ctrl.Add(__ctrl3)
        End Sub

        ''' <summary>
        ''' Because the click handler on BeginUpgradeButton returns false, this setting only matters
        ''' when a postback names BeginUpgradeButton as its source. When it does, StatusLabel, the
        ''' button itself and RadGrid1 are re-rendered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            ' AjaxControlID names the control whose postback is handled as an AJAX request. The
            ' manager finds that control by this string, so the value must equal the ID assigned
            ' in __BuildControlBeginUpgradeButton.
            __ctrl.AjaxControlID = "BeginUpgradeButton"
            Me.__BuildControl__control7(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' This list builder serves only the UpgradeButton setting. Each table setting has an
        ''' identical helper of its own, so changing what a step refreshes has to be repeated in
        ''' each of the 30 builders that add StatusLabel and RadGrid1: one for UpgradeButton and 29
        ''' for the table buttons.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' UpgradeButton and each TableNButton refresh only StatusLabel and RadGrid1.
        ''' BeginUpgradeButton is not in their lists, so any change made to it during these steps
        ''' stays invisible until a postback that does include it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            ' UpgradeButton is hidden with display none, so no user can click it. This setting
            ' applies only to a postback raised from page script with UpgradeButton as its event
            ' target.
            __ctrl.AjaxControlID = "UpgradeButton"
            Me.__BuildControl__control12(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            ' Table1Button through Table29Button each get a setting of this same shape, one per
            ' button. Each setting comes from a pair of helpers: one creates the AjaxSetting and
            ' one fills its two updated controls. Adding a table step takes a new field in the
            ' code-behind class, a new button builder, a new setting pair, a call in
            ' __BuildControl__control5 and a place for the button in __BuildControlform1.
            __ctrl.AjaxControlID = "Table1Button"
            Me.__BuildControl__control16(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table2Button"
            Me.__BuildControl__control20(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control25()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control26()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table3Button"
            Me.__BuildControl__control24(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control29()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control30()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table4Button"
            Me.__BuildControl__control28(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control34()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table5Button"
            Me.__BuildControl__control32(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control38()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table6Button"
            Me.__BuildControl__control36(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control42()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table7Button"
            Me.__BuildControl__control40(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control44(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control45()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control46()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table8Button"
            Me.__BuildControl__control44(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control49()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table9Button"
            Me.__BuildControl__control48(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control53()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control54()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table10Button"
            Me.__BuildControl__control52(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control56(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control57()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control58()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table11Button"
            Me.__BuildControl__control56(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control60(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control61()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control62()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table12Button"
            Me.__BuildControl__control60(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control64(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control65()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control66()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table13Button"
            Me.__BuildControl__control64(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control68(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control69()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control70()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table14Button"
            Me.__BuildControl__control68(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control72(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control73()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control74()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table15Button"
            Me.__BuildControl__control72(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control77()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control78()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table16Button"
            Me.__BuildControl__control76(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control80(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control81()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control82()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table17Button"
            Me.__BuildControl__control80(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control84(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control85()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control86()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table18Button"
            Me.__BuildControl__control84(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control88(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control89()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control90()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table19Button"
            Me.__BuildControl__control88(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control94() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control92(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control93()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control94()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table20Button"
            Me.__BuildControl__control92(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control98() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control96(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control97()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control98()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table21Button"
            Me.__BuildControl__control96(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control100(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control101()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control102()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table22Button"
            Me.__BuildControl__control100(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control104(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control105()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control106()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table23Button"
            Me.__BuildControl__control104(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control108(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control109()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control110()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table24Button"
            Me.__BuildControl__control108(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control113() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control114() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control112(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control113()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control114()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control111() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table25Button"
            Me.__BuildControl__control112(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control117() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control118() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control116(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control117()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control118()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control115() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table26Button"
            Me.__BuildControl__control116(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control121() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control122() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control120(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control121()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control122()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control119() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table27Button"
            Me.__BuildControl__control120(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control125() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control126() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control124(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control125()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control126()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control123() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table28Button"
            Me.__BuildControl__control124(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control129() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control130() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control128(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control129()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control130()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control127() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "Table29Button"
            Me.__BuildControl__control128(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Settings are added in the order BeginUpgradeButton, UpgradeButton, then Table1Button to
        ''' Table29Button. FinishButton has no setting here and sits outside MainPanel, so its
        ''' postback is not turned into an AJAX request by either of them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As AjaxSettingsCollection)
            ' Each setting arrives complete, with its updated controls already attached, before
            ' Add puts it into the manager's collection. Two named settings plus 29 table settings
            ' make 31 Add calls.
            Dim __ctrl1 As AjaxSetting = Me.__BuildControl__control6()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxSetting = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxSetting = Me.__BuildControl__control15()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As AjaxSetting = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As AjaxSetting = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As AjaxSetting = Me.__BuildControl__control27()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As AjaxSetting = Me.__BuildControl__control31()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As AjaxSetting = Me.__BuildControl__control35()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As AjaxSetting = Me.__BuildControl__control39()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As AjaxSetting = Me.__BuildControl__control43()
            __ctrl.Add(__ctrl10)
            Dim __ctrl11 As AjaxSetting = Me.__BuildControl__control47()
            __ctrl.Add(__ctrl11)
            Dim __ctrl12 As AjaxSetting = Me.__BuildControl__control51()
            __ctrl.Add(__ctrl12)
            Dim __ctrl13 As AjaxSetting = Me.__BuildControl__control55()
            __ctrl.Add(__ctrl13)
            Dim __ctrl14 As AjaxSetting = Me.__BuildControl__control59()
            __ctrl.Add(__ctrl14)
            Dim __ctrl15 As AjaxSetting = Me.__BuildControl__control63()
            __ctrl.Add(__ctrl15)
            Dim __ctrl16 As AjaxSetting = Me.__BuildControl__control67()
            __ctrl.Add(__ctrl16)
            Dim __ctrl17 As AjaxSetting = Me.__BuildControl__control71()
            __ctrl.Add(__ctrl17)
            Dim __ctrl18 As AjaxSetting = Me.__BuildControl__control75()
            __ctrl.Add(__ctrl18)
            Dim __ctrl19 As AjaxSetting = Me.__BuildControl__control79()
            __ctrl.Add(__ctrl19)
            Dim __ctrl20 As AjaxSetting = Me.__BuildControl__control83()
            __ctrl.Add(__ctrl20)
            Dim __ctrl21 As AjaxSetting = Me.__BuildControl__control87()
            __ctrl.Add(__ctrl21)
            Dim __ctrl22 As AjaxSetting = Me.__BuildControl__control91()
            __ctrl.Add(__ctrl22)
            Dim __ctrl23 As AjaxSetting = Me.__BuildControl__control95()
            __ctrl.Add(__ctrl23)
            Dim __ctrl24 As AjaxSetting = Me.__BuildControl__control99()
            __ctrl.Add(__ctrl24)
            Dim __ctrl25 As AjaxSetting = Me.__BuildControl__control103()
            __ctrl.Add(__ctrl25)
            Dim __ctrl26 As AjaxSetting = Me.__BuildControl__control107()
            __ctrl.Add(__ctrl26)
            Dim __ctrl27 As AjaxSetting = Me.__BuildControl__control111()
            __ctrl.Add(__ctrl27)
            Dim __ctrl28 As AjaxSetting = Me.__BuildControl__control115()
            __ctrl.Add(__ctrl28)
            Dim __ctrl29 As AjaxSetting = Me.__BuildControl__control119()
            __ctrl.Add(__ctrl29)
            Dim __ctrl30 As AjaxSetting = Me.__BuildControl__control123()
            __ctrl.Add(__ctrl30)
            Dim __ctrl31 As AjaxSetting = Me.__BuildControl__control127()
            __ctrl.Add(__ctrl31)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control131(ByVal __ctrl As AjaxClientEvents)
        End Sub

        ''' <summary>
        ''' RadAjaxManager1 turns postbacks from the listed initiators into AJAX requests and
        ''' re-renders only the listed targets. A page may hold only one RadAjaxManager. It is built
        ''' with all its settings attached, and only then does __BuildControlform1 add it to the
        ''' form, directly after the script manager.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim __ctrl As New RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            ' Skins are applied before the ID and other properties are set, so values set
            ' afterwards take precedence over the skin.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            ' This value goes through SetAttribute rather than a typed property, so it ends up as
            ' a plain attribute. The asynchronous timeout that takes effect is the one set on
            ' RadScriptManager1.
            CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' The settings collection belongs to the manager and is filled in place by
            ' __BuildControl__control5, so this builder never replaces the collection object
            ' itself.
            Me.__BuildControl__control5(__ctrl.AjaxSettings)
            Me.__BuildControl__control131(__ctrl.ClientEvents)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim __ctrl As New WebControls.Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
            ' ImageAlign is written as the image's align attribute. Baseline puts the bottom of
            ' the icon on the text baseline of the line it sits in.
            __ctrl.ImageAlign = WebControls.ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control136() As DataBoundLiteralControl
            ' A DataBoundLiteralControl(1, 1) holds one static slot and one bound slot. Index 0 is
            ' the slot SetDataBoundString fills.
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            ' TemplateControl = Me tells the literal which template owns it, so expressions and
            ' paths inside it resolve against this page. A new literal is made each time the
            ' template is instantiated, which gives every grid row its own instance with its own
            ' DataBinding handler.
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control136
            Return __ctrl
        End Function

        ''' <summary>
        ''' Runs once for each grid row while the grid binds. Me.Eval is the page's Eval, which
        ''' reads the data item at the top of the page's data-binding context. During grid binding
        ''' that item is the current row, and calling Eval with no binding in progress throws
        ''' InvalidOperationException. If TableName holds DBNull, ToString gives an empty string and
        ''' the cell stays blank.
        ''' </summary>
        Public Sub __DataBind__control136(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            ' The cast requires BindingContainer to be a GridItem. Any other type of container
            ' makes CType throw InvalidCastException before the text is set.
            Container = CType(target.BindingContainer, GridItem)
            ' Eval reads TableName from the current row's data item. HtmlEncode makes a name
            ' containing angle brackets or ampersands render as text.
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("TableName").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control135(ByVal __ctrl As Control)
            ' Called through the BuildTemplateMethod delegate each time the grid instantiates the
            ' item template, with __ctrl as that row's cell container. It adds exactly one child,
            ' the bound literal, so the cell shows only the encoded table name.
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control136()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control137(ByVal __ctrl As WebControls.TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control134() As GridTemplateColumn
            Dim __ctrl As New GridTemplateColumn()
            ' The item template rebuilds the cell content for every row from the method passed in.
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control135), Nothing)
            ' DataField, UniqueName and SortExpression all use the same name. UniqueName is the
            ' key for finding the column from code, for example
            ' MasterTableView.GetColumn("TableName"), and it must not repeat among the grid's
            ' columns. The cell text itself does not come from DataField: it comes from the Eval
            ' in the template's binding handler.
            __ctrl.DataField = "TableName"
            __ctrl.UniqueName = "TableName"
            __ctrl.SortExpression = "TableName"
            __ctrl.HeaderText = "Table Name"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control137(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control140() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control140
            Return __ctrl
        End Function

        ''' <summary>
        ''' Follows the table name handler but reads RecordCount. The value is turned into text by
        ''' its own ToString, which uses the current thread culture. The outer Convert.ToString then
        ''' receives a String and returns it unchanged, so the culture passed to it has no further
        ''' effect. For an integer such as 12345 the result is "12345", with no grouping separators.
        ''' </summary>
        Public Sub __DataBind__control140(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, GridItem)
            ' The record count is HTML-encoded in the same way as the table name before it is
            ' written into the cell.
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("RecordCount").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control139(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control140()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control141(ByVal __ctrl As WebControls.TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control138() As GridTemplateColumn
            Dim __ctrl As New GridTemplateColumn()
            ' Each template column gets its own builder delegate. The three columns differ in the
            ' field their bound control reads and in what they render: a text literal for table
            ' name and record count, and an image for Status.
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control139), Nothing)
            __ctrl.DataField = "RecordCount"
            __ctrl.UniqueName = "RecordCount"
            __ctrl.SortExpression = "RecordCount"
            __ctrl.HeaderText = "Record Count"
            ' The record count column is declared as String even though the value is a number.
            ' Sorting and column filtering are both off on the grid, so this type is not used for
            ' any comparison here.
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control141(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control144() As WebControls.Image
            Dim __ctrl As New WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            ' Every row gets an image with the same ID, StatusImage. Because GridItem is a naming
            ' container, the rendered ids differ per row, and code finds a row's image through
            ' that item's FindControl("StatusImage") rather than through the page.
            __ctrl.ID = "StatusImage"
            ' A zero-pixel border width is written into the element's inline style. That inline
            ' value takes precedence over a border that a stylesheet might give to images.
            __ctrl.BorderWidth = New WebControls.Unit(0, WebControls.UnitType.Pixel)
            ' The style attribute vertically centers the icon in the row.
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control144
            Return __ctrl
        End Function

        ''' <summary>
        ''' The sender is the image itself, and its ImageUrl is replaced on every bind.
        ''' ReturnStatusImage is called through the code-behind class's global name, and whatever
        ''' string it returns becomes the URL; a value starting with ~ is resolved to the
        ''' application root when the image renders. CInt also accepts a numeric string, so "2"
        ''' becomes 2, and it rounds halves to even, so 2.5 becomes 2.
        ''' </summary>
        Public Sub __DataBinding__control144(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As GridItem
            Dim dataBindingExpressionBuilderTarget As WebControls.Image = CType(sender, WebControls.Image)
            Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, GridItem)
            ' Status goes through CInt, so a row whose Status is DBNull throws during binding.
            ' Every bound row needs a value, and only 1 selects the success icon.
            dataBindingExpressionBuilderTarget.ImageUrl = System.Convert.ToString(Global.admin_encryptionkeys_keyrotation2.ReturnStatusImage(CInt(Me.Eval("Status"))), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control143(ByVal __ctrl As Control)
            Dim __ctrl1 As WebControls.Image = Me.__BuildControl__control144()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control145(ByVal __ctrl As WebControls.TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control142() As GridTemplateColumn
            Dim __ctrl As New GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control143), Nothing)
            __ctrl.DataField = "Status"
            __ctrl.UniqueName = "Status"
            __ctrl.SortExpression = "Status"
            __ctrl.HeaderText = "Status"
            ' The Status column is typed Short. The image handler converts the value with CInt,
            ' which accepts a Short without loss.
            __ctrl.DataType = GetType(Short)
            ' The Status header and its cells are both centered, so each row's icon sits under the
            ' middle of the header.
            __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            ' Only the Status header gets a fixed width, 100 pixels. The table name and record
            ' count columns share what is left of the 823-pixel grid, about 723 pixels before
            ' borders and padding are subtracted.
            __ctrl.HeaderStyle.Width = New WebControls.Unit(100, WebControls.UnitType.Pixel)
            ' The Status column stays in place and cannot be filtered, while the other columns may
            ' be reordered.
            __ctrl.Reorderable = False
            __ctrl.AllowFiltering = False
            Me.__BuildControl__control145(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control133(ByVal __ctrl As GridColumnCollection)
            ' Columns are added in the order table name, record count, status. That is their
            ' left-to-right order on screen until a user reorders them.
            Dim __ctrl1 As GridTemplateColumn = Me.__BuildControl__control134()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As GridTemplateColumn = Me.__BuildControl__control138()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As GridTemplateColumn = Me.__BuildControl__control142()
            __ctrl.Add(__ctrl3)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control132(ByVal __ctrl As GridTableView)
            ' The bound data must expose a StatusID column, because the grid reads a data key from
            ' every row. It also sends these keys to the client through ClientDataKeyNames.
            __ctrl.DataKeyNames = New String() {"StatusID"}
            __ctrl.ClientDataKeyNames = New String() {"StatusID"}
            ' With PageSize 15, the NextPrev pager splits rows into pages of 15. For example, 29
            ' rows make two pages, one of 15 and one of 14.
            __ctrl.PagerStyle.Mode = GridPagerMode.NextPrev
            ' The columns go into MasterTableView, where the grid looks for its column
            ' definitions. With AutoGenerateColumns False on the grid, these three are the only
            ' columns it shows.
            Me.__BuildControl__control133(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control146(ByVal __ctrl As GridGroupingSettings)
            ' Grouping compares values without regard to case.
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control148(ByVal __ctrl As GridSelecting)
            ' Rows cannot be selected. The grid only displays progress.
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control149(ByVal __ctrl As GridResizing)
            ' Users can drag column borders to resize columns, and AllowResizeToFit adds fitting a
            ' column to its content. Rows keep their height. With ResizeGridOnColumnResize False,
            ' the grid's overall width is not changed to follow a column resize.
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            ' With real-time resizing off, a column takes its new width only when the drag ends.
            ' ClipCellContentOnResize False leaves cell content unclipped when a column becomes
            ' narrower than its text.
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control147(ByVal __ctrl As GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            ' Reordering is allowed but not done on the client, so each column move needs a round
            ' trip to the server.
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
            ' Hovered rows are highlighted even though row selection is off. The highlight only
            ' marks the row under the pointer and has no other effect.
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control148(__ctrl.Selecting)
            Me.__BuildControl__control149(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control151(ByVal __ctrl As AnimationSettings)
            ' OutQuint easing starts fast and slows toward the end. It applies when the filter
            ' menu collapses.
            __ctrl.Type = AnimationType.OutQuint
            ' The duration is 200 milliseconds.
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control150(ByVal __ctrl As GridFilterMenu)
            ' The filter menu has its own Skin property, set to the same value as the grid's Skin.
            ' A change of skin therefore has to be made in both places.
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control151(__ctrl.CollapseAnimation)
        End Sub

        ''' <summary>
        ''' The grid receives its rows from page code, since this builder assigns neither DataSource
        ''' nor DataSourceID. It lives inside MainPanel, and all 31 AJAX settings list it as a
        ''' control to refresh.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As RadGrid
            Dim __ctrl As New RadGrid()
            Me.RadGrid1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid1"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = False
            __ctrl.ShowStatusBar = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            __ctrl.AllowFilteringByColumn = False
            ' This is stored as a plain attribute. Whether columns can be resized is decided by
            ' ClientSettings.Resizing, which is configured further down.
            CType(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "False")
            __ctrl.PageSize = 15
            __ctrl.EnableLinqExpressions = False
            ' The 823 pixel width matches the width of the status table rendered below the grid.
            ' The two widths are set separately and have to be changed together.
            __ctrl.Width = New WebControls.Unit(823, WebControls.UnitType.Pixel)
            Me.__BuildControl__control132(__ctrl.MasterTableView)
            Me.__BuildControl__control146(__ctrl.GroupingSettings)
            Me.__BuildControl__control147(__ctrl.ClientSettings)
            Me.__BuildControl__control150(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As WebControls.Label
            Dim __ctrl As New WebControls.Label()
            Me.StatusLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "StatusLabel"
            ' ChrW(160) is a non-breaking space. It keeps the gap after "Status:" when the text is
            ' rendered as HTML, where an ordinary trailing space would collapse.
            __ctrl.Text = "Status:" & ChrW(160)
            ' Label renders Text without HTML encoding, so any markup that page code places in the
            ' status text is rendered as markup. Floating left keeps the message at the left of
            ' its table cell, while the link sits in the right-aligned cell beside it.
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBeginUpgradeButton() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.BeginUpgradeButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BeginUpgradeButton"
            ' This is the only link button on the page that is not hidden with display none, so it
            ' is the single visible way to start the process. The stLink2 class gives it its look.
            __ctrl.CssClass = "stLink2"
            ' Returning false from the client click cancels the postback. This link never reaches
            ' the server itself and only starts StartUpgrade in page script.
            __ctrl.OnClientClick = "StartUpgrade(); return false;"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' The caption is a child literal. LinkButton renders its child controls in place of
            ' Text when it has any, and assigning Text from code clears these children and shows
            ' the new text instead.
            __parser.AddParsedSubObject(New LiteralControl("Re-Encrypt Data"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            ' A RadAjaxPanel turns postbacks from controls inside it into AJAX requests that
            ' refresh the panel's content. Here it holds the grid, StatusLabel and
            ' BeginUpgradeButton, besides the static markup around them.
            Dim __ctrl As New RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            __ctrl.CssClass = "mainPanel"
            Dim __ctrl1 As WebControls.Image
            Dim __ctrl2 As RadGrid
            Dim __ctrl3 As WebControls.Label
            Dim __ctrl4 As WebControls.LinkButton
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' MainPanel wraps only the grid, StatusLabel and BeginUpgradeButton. The hidden step
            ' buttons are added to the form after it, outside the panel.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbCrLf & "                    <div class=""title"">"))
            ' Image2 is added right after the title div opens, so the icon is the first thing
            ' inside that div.
            __ctrl1 = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(__ctrl1)
            ' This block starts at 2811, which is 1173 + 1638, the end of the head block. It
            ' covers 380 characters, so it ends at 3191.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2811, 380, True))
            ' The grid is added after the resource slice at 2811, so it renders below whatever
            ' that block contains and above the status table.
            __ctrl2 = Me.__BuildControlRadGrid1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 823px; padding-top: 8px;"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
            __ctrl3 = Me.__BuildControlStatusLabel()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td align=""right"">" & vbCrLf & "                                "))
            __ctrl4 = Me.__BuildControlBeginUpgradeButton()
            __parser.AddParsedSubObject(__ctrl4)
            ' The two closing div tags here pair with divs opened in the panel's first literal.
            ' One element's markup is split across separate LiteralControls, so an edit to one
            ' literal has to be matched in the other to keep the page balanced.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                  </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpgradeButton() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.UpgradeButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UpgradeButton"
            ' The step buttons are hidden with CSS rather than Visible=False. A control with
            ' Visible=False is not rendered at all, so client script would have no element to post
            ' back from. Hidden this way, the element stays in the page and only the user cannot
            ' see it.
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable1Button() As WebControls.LinkButton
            ' A LinkButton with no text renders an empty anchor whose href calls __doPostBack with
            ' the button's UniqueID. No control above it is a naming container except the page, so
            ' the UniqueID is simply Table1Button, and script that calls
            ' __doPostBack('Table1Button', '') raises its Click on the server.
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table1Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table1Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable2Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table2Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table2Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable3Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table3Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table3Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable4Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table4Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table4Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable5Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table5Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table5Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable6Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table6Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table6Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable7Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table7Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table7Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable8Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table8Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table8Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable9Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table9Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table9Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable10Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table10Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table10Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable11Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table11Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table11Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable12Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table12Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table12Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable13Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table13Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table13Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable14Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table14Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table14Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable15Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table15Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table15Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable16Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table16Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table16Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable17Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table17Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table17Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable18Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table18Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table18Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable19Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table19Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table19Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable20Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table20Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table20Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable21Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table21Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table21Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable22Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table22Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table22Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable23Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table23Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table23Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable24Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table24Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table24Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable25Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table25Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table25Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable26Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table26Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table26Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable27Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table27Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table27Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' FinishButton is built and hidden like the step buttons. With no AjaxSetting and a place
        ''' outside MainPanel, a postback from it is an ordinary full postback that renders the
        ''' whole page again, grid and PopUpMessage included.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFinishButton() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.FinishButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FinishButton"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable28Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table28Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table28Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable29Button() As WebControls.LinkButton
            Dim __ctrl As New WebControls.LinkButton()
            Me.Table29Button = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Table29Button"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlControls.HtmlGenericControl
            Dim __ctrl As New HtmlControls.HtmlGenericControl("div")
            Me.PopUpMessage = __ctrl
            __ctrl.ID = "PopUpMessage"
            ' PopUpMessage starts empty and carries the popupmessage class. It sits outside
            ' MainPanel and is listed in no AJAX setting, so content the server puts into it
            ' during an AJAX step request is not sent to the browser. It shows only after a full
            ' postback or a first load.
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return __ctrl
        End Function

        ''' <summary>
        ''' RadScriptManager1 is added first, ahead of RadAjaxManager1 and MainPanel, because AJAX
        ''' controls need the script manager to already be in the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlControls.HtmlForm
            Dim __ctrl As New HtmlControls.HtmlForm()
            Me.form1 = __ctrl
            ' HtmlForm renders the hidden view state and event fields and the __doPostBack script
            ' that the step buttons rely on. A LinkButton refuses to render outside a server form,
            ' so every button has to stay inside this one.
            __ctrl.ID = "form1"
            Dim __ctrl1 As RadScriptManager
            Dim __ctrl2 As RadAjaxManager
            Dim __ctrl3 As RadAjaxPanel
            Dim __ctrl4 As WebControls.LinkButton
            Dim __ctrl5 As WebControls.LinkButton
            Dim __ctrl6 As WebControls.LinkButton
            Dim __ctrl7 As WebControls.LinkButton
            Dim __ctrl8 As WebControls.LinkButton
            Dim __ctrl9 As WebControls.LinkButton
            Dim __ctrl10 As WebControls.LinkButton
            Dim __ctrl11 As WebControls.LinkButton
            Dim __ctrl12 As WebControls.LinkButton
            Dim __ctrl13 As WebControls.LinkButton
            Dim __ctrl14 As WebControls.LinkButton
            Dim __ctrl15 As WebControls.LinkButton
            Dim __ctrl16 As WebControls.LinkButton
            Dim __ctrl17 As WebControls.LinkButton
            Dim __ctrl18 As WebControls.LinkButton
            Dim __ctrl19 As WebControls.LinkButton
            Dim __ctrl20 As WebControls.LinkButton
            Dim __ctrl21 As WebControls.LinkButton
            Dim __ctrl22 As WebControls.LinkButton
            Dim __ctrl23 As WebControls.LinkButton
            Dim __ctrl24 As WebControls.LinkButton
            Dim __ctrl25 As WebControls.LinkButton
            Dim __ctrl26 As WebControls.LinkButton
            Dim __ctrl27 As WebControls.LinkButton
            Dim __ctrl28 As WebControls.LinkButton
            Dim __ctrl29 As WebControls.LinkButton
            Dim __ctrl30 As WebControls.LinkButton
            Dim __ctrl31 As WebControls.LinkButton
            Dim __ctrl32 As WebControls.LinkButton
            Dim __ctrl33 As WebControls.LinkButton
            Dim __ctrl34 As HtmlControls.HtmlGenericControl
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl1 = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl2 = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(__ctrl2)
            ' The outerPageContainer div opened here is closed by the literal that follows
            ' MainPanel, which makes the panel the div's only server control child.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "      <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            __ctrl3 = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            ' UpgradeButton and the step buttons follow the closing div, outside MainPanel. That
            ' placement is why each of them needs its own AjaxSetting to be handled as an AJAX
            ' request.
            __ctrl4 = Me.__BuildControlUpgradeButton()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl5 = Me.__BuildControlTable1Button()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl6 = Me.__BuildControlTable2Button()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl7 = Me.__BuildControlTable3Button()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl8 = Me.__BuildControlTable4Button()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl9 = Me.__BuildControlTable5Button()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl10 = Me.__BuildControlTable6Button()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl11 = Me.__BuildControlTable7Button()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl12 = Me.__BuildControlTable8Button()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl13 = Me.__BuildControlTable9Button()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl14 = Me.__BuildControlTable10Button()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl15 = Me.__BuildControlTable11Button()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl16 = Me.__BuildControlTable12Button()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl17 = Me.__BuildControlTable13Button()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl18 = Me.__BuildControlTable14Button()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl19 = Me.__BuildControlTable15Button()
            __parser.AddParsedSubObject(__ctrl19)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl20 = Me.__BuildControlTable16Button()
            __parser.AddParsedSubObject(__ctrl20)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl21 = Me.__BuildControlTable17Button()
            __parser.AddParsedSubObject(__ctrl21)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl22 = Me.__BuildControlTable18Button()
            __parser.AddParsedSubObject(__ctrl22)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl23 = Me.__BuildControlTable19Button()
            __parser.AddParsedSubObject(__ctrl23)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl24 = Me.__BuildControlTable20Button()
            __parser.AddParsedSubObject(__ctrl24)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl25 = Me.__BuildControlTable21Button()
            __parser.AddParsedSubObject(__ctrl25)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl26 = Me.__BuildControlTable22Button()
            __parser.AddParsedSubObject(__ctrl26)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl27 = Me.__BuildControlTable23Button()
            __parser.AddParsedSubObject(__ctrl27)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl28 = Me.__BuildControlTable24Button()
            __parser.AddParsedSubObject(__ctrl28)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl29 = Me.__BuildControlTable25Button()
            __parser.AddParsedSubObject(__ctrl29)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl30 = Me.__BuildControlTable26Button()
            __parser.AddParsedSubObject(__ctrl30)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl31 = Me.__BuildControlTable27Button()
            __parser.AddParsedSubObject(__ctrl31)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' FinishButton is placed between Table27Button and Table28Button. The order in which
            ' controls are added only decides where they render, not the order in which steps run.
            __ctrl32 = Me.__BuildControlFinishButton()
            __parser.AddParsedSubObject(__ctrl32)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl33 = Me.__BuildControlTable28Button()
            __parser.AddParsedSubObject(__ctrl33)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl33 = Me.__BuildControlTable29Button()
            __parser.AddParsedSubObject(__ctrl33)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl34 = Me.__BuildControlPopUpMessage()
            __parser.AddParsedSubObject(__ctrl34)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Called with the page itself as __ctrl. The doctype literal, Head1, the body literal,
        ''' form1 and the closing literal therefore become the page's five top-level controls, in
        ''' that order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_encryptionkeys_keyrotation2_aspx)
            ' With Always, view state is encrypted on every response, whether or not any control
            ' asks for it.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is initialized before any control exists. The CultureInfo.CurrentCulture
            ' used in the binding handlers below then reflects that choice.
            Me.InitializeCulture()
            Dim __ctrl1 As HtmlControls.HtmlHead
            Dim __ctrl2 As HtmlControls.HtmlForm
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' The page begins with an HTML5 doctype, followed by the head and then the body that
            ' holds the form.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            __ctrl1 = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__ctrl1)
            ' The body tag is plain text inside a literal rather than a server control, so page
            ' code cannot change its class.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""PageBackground"">" & vbCrLf))
            __ctrl2 = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base FrameworkInitialize runs first. The resource pointer, the control tree and
            ' the file dependencies follow in that order on every request, all before the page's
            ' Init stage.
            MyBase.FrameworkInitialize()
            ' The string resource pointer has to be set before the tree is built, because every
            ' CreateResourceBasedLiteralControl call below reads its text through it.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is switched on here, so reading form or query values that look
            ' like markup throws HttpRequestValidationException instead of handing the text to
            ' page code.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' This value identifies the page type. It has to stay the same across requests so that
            ' view state written on one request validates on the next.
            Return -1592233258
        End Function

        ''' <summary>
        ''' ProcessRequest is the handler's entry point. This override only forwards to the base,
        ''' which runs the page life cycle, including FrameworkInitialize and with it the building
        ''' of the whole tree above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
