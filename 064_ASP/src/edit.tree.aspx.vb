Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    ' The part holds no piece with the page's FrameworkInitialize and control tree (nor its form and
    ' RadMultiPage1, which RadTabStrip1 names). This tail joins the builders the pieces hold, the page
    ' views in the order of their tabs, so that the page renders its controls; the markup text itself is not rebuilt.
    Partial Public Class admin_users_edit_aspx

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Dim page As IParserAccessor = Me
            page.AddParsedSubObject(__BuildControlHead1())
            Dim form As New HtmlForm() With {.ID = "form1"}
            Dim f As IParserAccessor = form
            For Each c As Control In New Control() {__BuildControlRadScriptManager1(), __BuildControlRadAjaxManager1(), __BuildControlImage2(), __BuildControlUserAccountPolicyLabel(), __BuildControlRadCodeBlock2(), __BuildControlRadTabStrip1()}
                f.AddParsedSubObject(c)
            Next
            Dim pages As New RadMultiPage() With {.ID = "RadMultiPage1"}
            For Each c As Control In New Control() {__BuildControlAccountDetailsPage(), __BuildControlMiscellaneousPage(), __BuildControlColorThemePage(), __BuildControlAuthenticationOptionsPage()}
                pages.Controls.Add(c)
            Next
            f.AddParsedSubObject(pages)
            For Each c As Control In New Control() {__BuildControlMobileAccessEnabledDIV(), __BuildControlMobileAccessDisabledDIV(), __BuildControlMobileHomePageAlert(), __BuildControlMobileHomePage(), __BuildControlMobileMaxRecordsAlert(), __BuildControlMobileMaxRecords(), __BuildControlMobilePinNumberAlert()}
                f.AddParsedSubObject(c)
            Next
            page.AddParsedSubObject(form)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

    End Class
End Namespace
