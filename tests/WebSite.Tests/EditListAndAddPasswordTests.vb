''' <summary>~/passwords/shared/editpasswordlist.aspx (072): the checks its loading rests on.</summary>
<Collection("site")>
Public Class EditListAndAddPasswordTests

    <Fact>
    Public Sub EditingAListWithoutOneChosenFindsNoRecord()
        Dim browser As New Browser()
        browser.Get("/passwords/shared/editpasswordlist.aspx")
        Assert.Equal(Net.HttpStatusCode.Found, browser.Status)
        Assert.EndsWith("/error/recordnotfound.aspx", browser.Location)
    End Sub

End Class
