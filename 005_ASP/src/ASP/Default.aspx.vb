' Builds the control tree for a user preferences page: a Telerik RadPageView holding navigation
' tree settings, plus a series of captioned radio option lists, each paired with a hidden warning
' icon. Every builder follows one sequence: create the control, store it in the matching page
' field, apply the page's stylesheet skin, then set the ID and other properties so that explicit
' values win over skin values. Each radio list gets its items from a Sub that receives the list's
' Items collection, and each item comes from its own small Function, so the order of the Add calls
' fixes display order and item indexes. The sort column choices are Telerik RadComboBoxItem
' objects built the same way, one function per item. Every member carries DebuggerNonUserCode, so
' the debugger steps over them by default.
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

#Region "Web Form Designer Generated Code "

    ''' <summary>
    ''' Creates the page view, stores it in HomePage, then appends its child content in a fixed
    ''' sequence through AddParsedSubObject. Children render in the order they are added, so moving
    ''' a call moves that piece of markup. Literal fragments between the controls carry the
    ''' whitespace and HTML, including a div opened before RadTreeView1 and closed after it, so
    ''' those fragments must stay paired.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHomePage() As Telerik.Web.UI.RadPageView

        ' __ctrl stays unassigned until the finished view is copied into it just before the
        ' return; both variables then refer to the same object.
        Dim __ctrl As Telerik.Web.UI.RadPageView

        Dim __ctrl1 As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()

        ' Assigning the field gives the page's own code a typed reference to this view; without
        ' this line HomePage would stay Nothing.
        Me.HomePage = __ctrl1
        ' The skin is applied before the ID and any other property is set, so values set
        ' afterwards override what the skin supplies; calling it last would let skin values
        ' overwrite them.
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "HomePage"
        ' The cast exposes AddParsedSubObject, which a control uses to accept parsed child
        ' objects; by default the framework adds each object to the control's Controls collection.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl1, Global.System.Web.UI.IParserAccessor)

        ' The first child is a literal whose text is read from the page's embedded resource data
        ' rather than held as a string in code, so the markup it contributes is not visible in
        ' this method.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3421, 402, True))

        ' Each sub-builder's return value is added as-is; the whitespace literals between them
        ' reproduce the line breaks and indentation of the source markup in the rendered HTML.
        __parser.AddParsedSubObject(__BuildControlRememberLastPasswordList())

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        __parser.AddParsedSubObject(__BuildControlCollapseTree())

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        __parser.AddParsedSubObject(__BuildControlHideNodes())

        ' Adds a line break and the bold caption for the node limit input that follows, so the
        ' caption always renders directly before that control.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <br />" & vbCrLf & "                                <strong>Limit the number of displayed Nodes (Password Lists and Folders) in the Navigation Tree to:</strong><br />" & vbCrLf & "                                "))

        __parser.AddParsedSubObject(__BuildControlNavTreeNodeLimit())

        ' The remark that 0 shows all nodes is display text only; nothing in this method reads or
        ' enforces the limit. The fragment also opens a padded div that wraps the tree control
        ' added next.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" (setting to 0 will show all Nodes, and if limiting the number of displayed Nodes, use the 'Search Password Lists' feature.)" & vbCrLf & vbCrLf & "                                   <div style=""padding-top: 20px;"">" & vbCrLf & "                                   "))

        __parser.AddParsedSubObject(__BuildControlRadTreeView1())

        ' Closes the padded div from the earlier fragment and one further enclosing div, so edits
        ' to either fragment must keep the open and close tags matched.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    " & vbCrLf & "                                </div>" & vbCrLf & "                            "))

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds one of the seven alert icons; all of them share the same image, alignment, hidden
    ''' state and tooltip, and differ only in ID and field. With Visible False the server emits no
    ''' img tag at all, so the icon appears only if page code sets Visible to True before rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordVisibilityAlert() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        Dim __ctrl1 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()

        Me.PasswordVisibilityAlert = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "PasswordVisibilityAlert"
        ' The leading ~ is resolved against the application root at render time, so the path works
        ' from any folder depth.
        __ctrl1.ImageUrl = "~/images/red-info-16.png"
        __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl1.Visible = False
        ' The tooltip is fixed here, so making the icon visible is the only step needed to show
        ' its message on hover.
        __ctrl1.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the "Visible" choice with value "True" and marks it selected, so the list has a
    ''' checked button on first render unless page code changes it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control102() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        ' The values are the strings "True" and "False"; code reading SelectedValue gets text, and
        ' a Boolean use needs a conversion such as Boolean.Parse, which accepts both forms.
        __ctrl1.Value = "True"
        __ctrl1.Selected = True
        __ctrl1.Text = "Visible"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the "Mask" choice with value "False"; it is not marked selected, so "Visible" stays
    ''' the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control103() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "False"
        __ctrl1.Text = "Mask"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Fills the given collection with Visible then Mask; the call order gives them indexes 0 and 1
    ''' and their left to right order in the horizontal layout.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control101(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control102()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control103()
        __ctrl.Add(__ctrl2)

    End Sub


    ''' <summary>
    ''' Creates the visibility radio list, stores it in RadioButtonList1, and fills its items only
    ''' after the ID and layout are set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadioButtonList1() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()

        Me.RadioButtonList1 = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "RadioButtonList1"
        ' Horizontal repeat direction puts all items in one row instead of one item per row.
        __ctrl1.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' The list's own Items collection is handed to the Sub, which adds to it in place, so no
        ' return value is needed.
        Me.__BuildControl__control101(__ctrl1.Items)

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Caption for the auto-generate option; the wording lives only here, in code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel1() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()

        Me.Label1 = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "Label1"
        __ctrl1.Text = "Auto Generate New Password When Adding a New Record:"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Alert icon for the auto-generate option, identical to the other icons apart from its ID and
    ''' field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAutoGeneratePasswordAlert() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        Dim __ctrl1 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()

        Me.AutoGeneratePasswordAlert = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "AutoGeneratePasswordAlert"
        __ctrl1.ImageUrl = "~/images/red-info-16.png"
        __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl1.Visible = False
        __ctrl1.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' "Yes" carries value "True"; neither this item nor "No" is marked Selected, so the list
    ''' starts with SelectedIndex -1 and an empty SelectedValue until page code picks one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control105() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "True"
        __ctrl1.Text = "Yes"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control106() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "False"
        __ctrl1.Text = "No"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Adds Yes before No, giving them indexes 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control104(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control105()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control106()
        __ctrl.Add(__ctrl2)

    End Sub


    ''' <summary>
    ''' Creates the auto-generate radio list; because none of its items is preselected, a postback
    ''' where the user checked nothing leaves it with no selection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAutoGenerateRadio() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()

        Me.AutoGenerateRadio = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "AutoGenerateRadio"
        __ctrl1.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control104(__ctrl1.Items)

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Caption for the search stickiness option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel5() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()

        Me.Label5 = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "Label5"
        __ctrl1.Text = "Enable Search Criteria Stickiness Across Password Screens:"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Alert icon for the stickiness option, built with the same settings as every other alert
    ''' icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlEnableSearchStickinessAlert() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        Dim __ctrl1 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()

        Me.EnableSearchStickinessAlert = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "EnableSearchStickinessAlert"
        __ctrl1.ImageUrl = "~/images/red-info-16.png"
        __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl1.Visible = False
        __ctrl1.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' The stickiness items repeat the Yes/"True" and No/"False" pair of the auto-generate list,
    ''' again with neither preselected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control108() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "True"
        __ctrl1.Text = "Yes"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control109() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "False"
        __ctrl1.Text = "No"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Adds the stickiness items in Yes, No order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control107(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control108()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control109()
        __ctrl.Add(__ctrl2)

    End Sub


    ''' <summary>
    ''' Builds the stickiness radio list with the same create, store, skin, ID, layout and fill
    ''' sequence as the other lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlEnableSearchStickiness() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()

        Me.EnableSearchStickiness = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "EnableSearchStickiness"
        __ctrl1.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control107(__ctrl1.Items)

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Caption for the toolbar position option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel2() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()

        Me.Label2 = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "Label2"
        __ctrl1.Text = "Show the 'Actions' toolbar on the Passwords pages at the:"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlShowActionsToolbarAlert() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        Dim __ctrl1 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()

        Me.ShowActionsToolbarAlert = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "ShowActionsToolbarAlert"
        __ctrl1.ImageUrl = "~/images/red-info-16.png"
        __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl1.Visible = False
        __ctrl1.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' "Bottom" carries value "1" and is preselected, so it is the default position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control111() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        ' The values are numeric strings; read as numbers, "3" for "Bottom & Top" equals 1 + 2,
        ' the values of the two single positions.
        __ctrl1.Value = "1"
        __ctrl1.Selected = True
        __ctrl1.Text = "Bottom"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control112() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "2"
        __ctrl1.Text = "Top"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control113() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "3"
        ' The ampersand is display text only; the stored value is just "3".
        __ctrl1.Text = "Bottom & Top"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Adds Bottom, Top and Bottom &amp; Top in that order, giving indexes 0, 1 and 2. The values
    ''' do not equal the indexes, so code must read SelectedValue to get "1" to "3"; choosing "Top"
    ''' gives SelectedIndex 1 but SelectedValue "2".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control110(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control111()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control112()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control113()
        __ctrl.Add(__ctrl3)

    End Sub


    ''' <summary>
    ''' Builds the toolbar position list, one of the two three-item radio lists here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlShowActionsToolbar() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()

        Me.ShowActionsToolbar = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "ShowActionsToolbar"
        __ctrl1.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control110(__ctrl1.Items)

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Caption for the navigation menu type option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel10() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()

        Me.Label10 = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "Label10"
        __ctrl1.Text = "Use the following type of Navigation Menu system:"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNavigationMenuTypeAlert() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        Dim __ctrl1 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()

        Me.NavigationMenuTypeAlert = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "NavigationMenuTypeAlert"
        __ctrl1.ImageUrl = "~/images/red-info-16.png"
        __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl1.Visible = False
        __ctrl1.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Default menu type choice, preselected, with an empty value set apart from the one-letter
    ''' values of the two explicit menu types.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control115() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = ""
        __ctrl1.Selected = True
        __ctrl1.Text = "Use System Wide Menu System"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control116() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "V"
        __ctrl1.Text = "Vertical Menu System"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control117() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "H"
        __ctrl1.Text = "Horizontal Menu System"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Adds the system-wide, vertical and horizontal choices in that order; choosing "Horizontal
    ''' Menu System" yields SelectedIndex 2 and SelectedValue "H".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control114(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control115()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control116()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control117()
        __ctrl.Add(__ctrl3)

    End Sub


    ''' <summary>
    ''' Builds the menu type radio list, laid out in one row and filled by the Sub above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNavigationMenuType() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()

        Me.NavigationMenuType = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "NavigationMenuType"
        __ctrl1.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control114(__ctrl1.Items)

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Caption for the horizontal menu expand behaviour option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel6() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()

        Me.Label6 = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "Label6"
        __ctrl1.Text = "Expand bottom Horizontal Navigation Menu items by:"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlClickToOpenNavMenuAlert() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        Dim __ctrl1 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()

        Me.ClickToOpenNavMenuAlert = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "ClickToOpenNavMenuAlert"
        __ctrl1.ImageUrl = "~/images/red-info-16.png"
        __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl1.Visible = False
        __ctrl1.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' "Hovering over it" is preselected and maps to "False"; the value is "True" only for the
    ''' "Clicking on it" choice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control119() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "False"
        __ctrl1.Selected = True
        __ctrl1.Text = "Hovering over it"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control120() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()

        __ctrl1.Value = "True"
        __ctrl1.Text = "Clicking on it"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Adds the hover choice before the click choice, so hover has index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control118(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control119()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control120()
        __ctrl.Add(__ctrl2)

    End Sub


    ''' <summary>
    ''' Builds the expand behaviour radio list, stored in ClickToOpenNavMenu, using the same
    ''' sequence as the other lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlClickToOpenNavMenu() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()

        Me.ClickToOpenNavMenu = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "ClickToOpenNavMenu"
        __ctrl1.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control118(__ctrl1.Items)

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Caption for the default grid sort column option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel4() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()

        Me.Label4 = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "Label4"
        __ctrl1.Text = "On all Password List screens, sort the grid by the following column:"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Sets Visible before the image properties, unlike the other alert icons; the order has no
    ''' effect since every property is set before rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSortPasswordListGridsAlert() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        Dim __ctrl1 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()

        Me.SortPasswordListGridsAlert = __ctrl1
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "SortPasswordListGridsAlert"
        __ctrl1.Visible = False
        __ctrl1.ImageUrl = "~/images/red-info-16.png"
        __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl1.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' First sort choice, shown in italics with an empty value so that, by value, it stands apart
    ''' from every column name below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control122() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "Do not sort by default"
        ' The cast reaches the Font property that the item inherits from WebControl; Italic only
        ' affects how this item's text is displayed.
        CType(__ctrl1, System.Web.UI.WebControls.WebControl).Font.Italic = True
        __ctrl1.Value = ""

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds a separator with empty text; IsSeparator makes it a divider in the drop-down rather
    ''' than a selectable choice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control123() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = ""
        __ctrl1.IsSeparator = True
        CType(__ctrl1, System.Web.UI.WebControls.WebControl).CssClass = "BaseColor"
        ' The height is written as a raw style attribute with !important, so it takes precedence
        ' over ordinary CSS rules for height, including any from the BaseColor class.
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Column choices start here; each item uses the same string for Text and Value, so the label
    ''' shown is also the value stored, and changing only one would make them differ.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control124() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "Title"
        __ctrl1.Value = "Title"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control125() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "UserName"
        __ctrl1.Value = "UserName"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control126() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "Description"
        __ctrl1.Value = "Description"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control127() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "URL"
        __ctrl1.Value = "URL"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control128() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "ExpiryDate"
        __ctrl1.Value = "ExpiryDate"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' GenericField1 to GenericField10 follow, one function each, in the same identical Text and
    ''' Value form as the named columns above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField1"
        __ctrl1.Value = "GenericField1"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField2"
        __ctrl1.Value = "GenericField2"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField3"
        __ctrl1.Value = "GenericField3"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField4"
        __ctrl1.Value = "GenericField4"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField5"
        __ctrl1.Value = "GenericField5"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField6"
        __ctrl1.Value = "GenericField6"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField7"
        __ctrl1.Value = "GenericField7"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control136() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField8"
        __ctrl1.Value = "GenericField8"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control137() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField9"
        __ctrl1.Value = "GenericField9"

        __ctrl = __ctrl1

        Return __ctrl

    End Function


    ''' <summary>
    ''' Last combo item, GenericField10, built the same way as the other column choices.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control138() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.Text = "GenericField10"
        __ctrl1.Value = "GenericField10"

        __ctrl = __ctrl1

        Return __ctrl

    End Function

#End Region

End Class
End Namespace
