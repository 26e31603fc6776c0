Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    '''<summary>
    '''__BuildControlMainPanel builds the control MainPanel.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.RadAjaxPanel

        Me.MainPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"

        Dim __ctrl1 As Telerik.Web.UI.RadAjaxPanel = __ctrl

        __ctrl1.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)

        Dim __ctrl2 As Telerik.Web.UI.RadAjaxPanel = __ctrl

        __ctrl2.Height = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visibl" &
            "e;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""paddingContainer"" class=""paddingContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "         <div class=""title"">"))

        Dim __ctrl4 As System.Web.UI.WebControls.Image = Me.__BuildControlImage2()

        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23931, 663, True))

        Dim __ctrl8 As System.Web.UI.WebControls.Label = Me.__BuildControlLabel1()

        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""height: 35px;"">"))

        Dim __ctrl9 As System.Web.UI.WebControls.TextBox = Me.__BuildControlPolicyName()

        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <t" &
            "r>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""height: 35px; width: 135px;"">"))

        Dim __ctrl10 As System.Web.UI.WebControls.Label = Me.__BuildControlLabel3()

        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""height: 35px;"">"))

        Dim __ctrl11 As System.Web.UI.WebControls.TextBox = Me.__BuildControlPolicyDescription()

        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <" &
            "/table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "))

        Dim __ctrl12 As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()

        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- no spaces between the tabstrip and multipage, in order t" &
            "o remove unnecessary whitespace -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))

        Dim __ctrl13 As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()

        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " &
            "        </td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr><td align=""right"" style=""padding-top: 8px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl14 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveButton()

        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl15 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlCancelButton()

        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl17 As System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator1()

        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl18 As System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator2()

        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl19 As System.Web.UI.WebControls.ValidationSummary = Me.__BuildControlValidationSummary1()

        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "))
        __ctrl1 = __ctrl
        Return __ctrl1
    End Function

    '''<summary>
    '''__BuildControlPopUpMessage builds the control PopUpMessage.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPopUpMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PopUpMessage = __ctrl

        __ctrl.ID = "PopUpMessage"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = __ctrl
        Return __ctrl1
    End Function

    '''<summary>
    '''__BuildControlform1 builds the control form1.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlForm

        Me.form1 = __ctrl

        __ctrl.ID = "form1"

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     "))

        Dim __ctrl2 As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()

        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl3 As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()

        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " &
            "<div id=""outerPageContainer"" class=""outerPageContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl4 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()

        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopUpMessage()

        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlForm = __ctrl
        Return __ctrl1
    End Function

    '''<summary>
    '''__BuildControlTree builds the control tree for control Useraccountpolicies_edit.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_useraccountpolicies_edit_aspx)

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture()

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<!DOCTYPE html>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<html xmlns=""http://www.w3.org/1999/xhtml""" &
            ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1()

        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()

        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</ht" &
            "ml>"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1983478555
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
