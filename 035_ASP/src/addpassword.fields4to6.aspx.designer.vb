Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4PasswordDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4PasswordDiv = __ctrl
        __ctrl.ID = "GenericField4PasswordDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                                    <tr>
                                        <td style=""width: 290px;"">
                                            "))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField4Password
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33060,372,true))
        
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlCopyClipboard6
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                                    </td>
                                                    <td valign=""top"">
                                                        "))
        
        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField4VisibilityButton
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;</td>
                                                    <td valign=""top"">
                                                        "))
        
        Dim __ctrl4 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlGenericField4GeneratePasswordButton
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33432,282,true))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenericField4Select = __ctrl
        CType(__ctrl,System.Web.UI.Control).ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField4Select"
        CType(__ctrl,Global.Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        CType(__ctrl,Global.Telerik.Web.UI.ControlItemContainer).CausesValidation = false
        CType(__ctrl,Global.Telerik.Web.UI.RadDataBoundControl).Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = false
        __ctrl.MarkFirstMatch = false
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4SelectDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4SelectDiv = __ctrl
        __ctrl.ID = "GenericField4SelectDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlGenericField4Select
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.GenericField4Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField4Radio"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4RadioDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4RadioDiv = __ctrl
        __ctrl.ID = "GenericField4RadioDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl1 = Me.__BuildControlGenericField4Radio
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control177(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField4DateDateInput"
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker()
        Me.GenericField4Date = __ctrl
        CType(__ctrl,System.Web.UI.Control).ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField4Date"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control177(__ctrl.DateInput)
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4DateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4DateDiv = __ctrl
        __ctrl.ID = "GenericField4DateDiv"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl1 = Me.__BuildControlGenericField4Date
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4Div = __ctrl
        __ctrl.ID = "GenericField4Div"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33714,272,true))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField4Label
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlGenericField4_Required
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>
                        </td>
                        <td style=""vertical-align: top;"">
                            <!-- Text Field -->
                            "))
        
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField4TextDiv
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Free Text Field -->
                            "))
        
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField4FreeTextDiv
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Password Field -->
                            "))
        
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField4PasswordDiv
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Select List Field -->
                            "))
        
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControlGenericField4SelectDiv
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Radio Buttons Field -->
                            "))
        
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField4RadioDiv
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Date Picker Field -->
                            "))
        
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField4DateDiv
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                </table>
            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField5Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5Label"
        __ctrl.Text = "Generic Field 5"
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5_Required() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField5_Required = __ctrl
        __ctrl.ID = "GenericField5_Required"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("*"))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5TextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5TextDiv = __ctrl
        __ctrl.ID = "GenericField5TextDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField5
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5FreeText"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(408, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(75, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 5
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5FreeTextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5FreeTextDiv = __ctrl
        __ctrl.ID = "GenericField5FreeTextDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField5FreeText
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Password() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5Password"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.CssClass = "floatLeft"
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard7() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard7 = __ctrl
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        __ctrl.ID = "CopyClipboard7"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField5Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        Me.GenericField5VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        Me.GenericField5GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5PasswordDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5PasswordDiv = __ctrl
        __ctrl.ID = "GenericField5PasswordDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                                    <tr>
                                        <td style=""width: 290px;"">
                                            "))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField5Password
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33986,372,true))
        
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlCopyClipboard7
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                                    </td>
                                                    <td valign=""top"">
                                                        "))
        
        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField5VisibilityButton
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;</td>
                                                    <td valign=""top"">
                                                        "))
        
        Dim __ctrl4 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlGenericField5GeneratePasswordButton
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34358,282,true))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenericField5Select = __ctrl
        CType(__ctrl,System.Web.UI.Control).ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5Select"
        CType(__ctrl,Global.Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        CType(__ctrl,Global.Telerik.Web.UI.ControlItemContainer).CausesValidation = false
        CType(__ctrl,Global.Telerik.Web.UI.RadDataBoundControl).Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = false
        __ctrl.MarkFirstMatch = false
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5SelectDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5SelectDiv = __ctrl
        __ctrl.ID = "GenericField5SelectDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlGenericField5Select
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.GenericField5Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5Radio"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5RadioDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5RadioDiv = __ctrl
        __ctrl.ID = "GenericField5RadioDiv"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl1 = Me.__BuildControlGenericField5Radio
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField5DateDateInput"
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker()
        Me.GenericField5Date = __ctrl
        CType(__ctrl,System.Web.UI.Control).ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField5Date"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control178(__ctrl.DateInput)
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5DateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5DateDiv = __ctrl
        __ctrl.ID = "GenericField5DateDiv"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                "))
        
        Dim __ctrl1 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl1 = Me.__BuildControlGenericField5Date
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5Div = __ctrl
        __ctrl.ID = "GenericField5Div"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34640,272,true))
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField5Label
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlGenericField5_Required
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>
                        </td>
                        <td style=""vertical-align: top;"">
                            <!-- Text Field -->
                            "))
        
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField5TextDiv
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Free Text Field -->
                            "))
        
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField5FreeTextDiv
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Password Field -->
                            "))
        
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField5PasswordDiv
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Select List Field -->
                            "))
        
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControlGenericField5SelectDiv
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Radio Buttons Field -->
                            "))
        
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField5RadioDiv
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("

                            <!-- Date Picker Field -->
                            "))
        
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField5DateDiv
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                </table>
            "))
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField6Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "GenericField6Label"
        __ctrl.Text = "Generic Field 6"
        Return __ctrl
        
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6_Required() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField6_Required = __ctrl
        __ctrl.ID = "GenericField6_Required"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("*"))
        Return __ctrl
        
    End Function
End Class
End Namespace
