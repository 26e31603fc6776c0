Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class admin_securitygroups_editadsg_aspx
        Inherits Global.admin_securitygroups_editadsg

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/securitygroups/editadsg.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securitygroups/editadsg.aspx"
                dependencies(1) = "~/admin/securitygroups/editadsg.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As Literal = New Literal()
            litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim linkControl As HtmlLink = __BuildControl__control2()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(linkControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            Dim titleControl As HtmlTitle = __BuildControl__control3()
            __parser.AddParsedSubObject(titleControl)
            Dim literalControl As Literal = __BuildControllitHead()
            __parser.AddParsedSubObject(literalControl)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim __ctrl As Image = New Image()
            Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-security-groups-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Security Group Details"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = __BuildControl__control5()
            __ctrl.Add(tab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim __ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadTabStrip1"
            __ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            __ctrl.Width = New Unit(607.0, UnitType.Pixel)
            __ctrl.SelectedIndex = 0
            __ctrl.MultiPageID = "RadMultiPage1"
            __ctrl.Skin = "Metro"
            __ctrl.CausesValidation = False
            __BuildControl__control4(__ctrl.Tabs)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Label
            Dim __ctrl As Label = New Label()
            Label5 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label5"
            __ctrl.Text = "Security Group Name"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSecurityGroupName() As Label
            Dim __ctrl As Label = New Label()
            SecurityGroupName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SecurityGroupName"
            __ctrl.Text = ""
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim __ctrl As Label = New Label()
            Label2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label2"
            __ctrl.Text = "Security Group Domain"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlADDomain() As Label
            Dim __ctrl As Label = New Label()
            ADDomain = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ADDomain"
            __ctrl.Text = ""
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim __ctrl As Label = New Label()
            Label1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label1"
            __ctrl.Text = "Description"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDescription() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Description = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Description"
            __ctrl.Width = New Unit(350.0, UnitType.Pixel)
            __ctrl.MaxLength = 255
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSecurityGroupDetailsPage() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            SecurityGroupDetailsPage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SecurityGroupDetailsPage"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 266, True))
            Dim nameLabel As Label = __BuildControlLabel5()
            __parser.AddParsedSubObject(nameLabel)
            __parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">"))
            Dim nameValue As Label = __BuildControlSecurityGroupName()
            __parser.AddParsedSubObject(nameValue)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 150px;"">"))
            Dim domainLabel As Label = __BuildControlLabel2()
            __parser.AddParsedSubObject(domainLabel)
            __parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">"))
            Dim domainValue As Label = __BuildControlADDomain()
            __parser.AddParsedSubObject(domainValue)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 150px;"">"))
            Dim descriptionLabel As Label = __BuildControlLabel1()
            __parser.AddParsedSubObject(descriptionLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">"))
            Dim descriptionBox As TextBox = __BuildControlDescription()
            __parser.AddParsedSubObject(descriptionBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>           " & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim __ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMultiPage1"
            __ctrl.SelectedIndex = 0
            __ctrl.Width = New Unit(605.0, UnitType.Pixel)
            __ctrl.CssClass = "multiPage"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Security Group Tab -->" & vbCrLf & "        "))
            Dim pageView As Telerik.Web.UI.RadPageView = __BuildControlSecurityGroupDetailsPage()
            __parser.AddParsedSubObject(pageView)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Security Group Tab -->" & vbCrLf & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            SaveButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SaveButton"
            __ctrl.CssClass = "stLink2"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Save"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            CancelButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CancelButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.CausesValidation = False
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim __ctrl As ValidationSummary = New ValidationSummary()
            ValidationSummary1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ValidationSummary1"
            __ctrl.Height = New Unit(67.0, UnitType.Pixel)
            __ctrl.ShowMessageBox = True
            __ctrl.ShowSummary = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            __ctrl.Width = New Unit(100.0, UnitType.Percentage)
            __ctrl.Height = New Unit(100.0, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: hidden;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            Dim titleImage As Image = __BuildControlImage2()
            __parser.AddParsedSubObject(titleImage)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;Edit Active Directory Security Group</div> " & vbCrLf & "    <div class=""line"" style=""width: 320px;""></div>  " & vbCrLf & vbCrLf & "    Please update details below and then click on the 'Save' button." & vbCrLf & "    <br /><br />" & vbCrLf & vbCrLf & "    "))
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
            __parser.AddParsedSubObject(tabStrip)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    "))
            Dim multiPage As Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPage1()
            __parser.AddParsedSubObject(multiPage)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div style=""width: 607px; text-align: right; padding-top: 8px;"">" & vbCrLf & "        "))
            Dim saveLink As LinkButton = __BuildControlSaveButton()
            __parser.AddParsedSubObject(saveLink)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim cancelLink As LinkButton = __BuildControlCancelButton()
            __parser.AddParsedSubObject(cancelLink)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "        "))
            Dim summary As ValidationSummary = __BuildControlValidationSummary1()
            __parser.AddParsedSubObject(summary)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   "))
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(scriptManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "    "))
            Dim ajaxPanel As Telerik.Web.UI.RadAjaxPanel = __BuildControlMainPanel()
            __parser.AddParsedSubObject(ajaxPanel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securitygroups_editadsg_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim head As HtmlHead = __BuildControlHead1()
            __parser.AddParsedSubObject(head)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim form As HtmlForm = __BuildControlform1()
            __parser.AddParsedSubObject(form)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 524387745
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
