''' <summary>Part 002 (~/passwords/shared/viewpasswords.aspx): the copy-to-clipboard audit its AddAuditLink posts.</summary>
<Collection("site")>
Public Class ViewPasswordsTests

    <Fact>
    Public Sub AddAuditLinkAuditsACopiedUserNameAndNothingElse()
        ' A fresh GUID in the title limits the audit counts below to rows this run wrote, whatever
        ' earlier runs left in the table.
        Dim title As String = "Copy " & Guid.NewGuid().ToString("N")
        Dim browser As New Browser()
        browser.Get("/passwords/handshake/handshakealert.aspx")
        Dim url As String = "/passwords/shared/viewpasswords.aspx"
        browser.Get(url)
        ' The hidden field carries ¿-separated values: the item type (UserName) comes first and
        ' the title second, which lets the queries match the copy by title.
        browser.PostBack(url, "AddAuditLink", "hiddenPasswordField", "UserName¿" & title & "¿Mail¿0¿Shared¿0¿bob")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Equal(1L, Database.Scalar("SELECT count(*) FROM auditing WHERE activity = 'UserName Copied to Clipboard' AND description LIKE '%''" & title & "'' (Shared)%UserName = bob, Description = Mail).'"))
        ' Any other item type (here a URL) is not audited.
        browser.Get(url)
        browser.PostBack(url, "AddAuditLink", "hiddenPasswordField", "URL¿" & title & "¿Mail¿0¿Shared¿0¿bob")
        ' This matches any activity that carries the title. The count stays 1 (the UserName row
        ' above), so the URL post added no row.
        Assert.Equal(1L, Database.Scalar("SELECT count(*) FROM auditing WHERE description LIKE '%" & title & "%'"))
    End Sub

End Class
