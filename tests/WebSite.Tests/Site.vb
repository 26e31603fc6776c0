Imports System.Diagnostics

''' <summary>Starts the web site with ./run.sh web for the tests and stops it after them.</summary>
Public Class Site
    Implements IDisposable

    ''' <summary>The port is 8080, or PORT where several sites run side by side.</summary>
    Public Shared ReadOnly Port As Integer = CInt(If(Environment.GetEnvironmentVariable("PORT"), "8080"))
    Public Shared ReadOnly Root As String = "http://127.0.0.1:" & Port
    Private ReadOnly process As Process

    Public Sub New()
        process = Start("bash", "-c ""exec ./run.sh web > ${LOGS:-/tmp/security-logs}/web.log 2>&1""", Port)
    End Sub

    ''' <summary>Stops the site and waits until it is gone, so that a site started next does not find the port still open.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        process.Kill(True)
        process.WaitForExit()
    End Sub

End Class

<CollectionDefinition("site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class

''' <summary>A browser session: keeps cookies, and posts a page's form back with its hidden fields.</summary>
Public Class Browser

    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False, .CookieContainer = New CookieContainer()}) With {.BaseAddress = New Uri(Site.Root), .Timeout = TimeSpan.FromMinutes(2)}
    Public Page As String
    Public Status As HttpStatusCode
    Public Location As String

    ''' <summary>Names itself as a browser does: the site's browser definitions (App_Browsers) match its User-Agent.</summary>
    Public Sub New(Optional ByVal userAgent As String = "Mozilla/5.0 (X11; Linux x86_64; rv:115.0) Gecko/20100101 Firefox/115.0")
        If userAgent IsNot Nothing Then client.DefaultRequestHeaders.UserAgent.ParseAdd(userAgent)
    End Sub

    Public Function [Get](ByVal url As String) As String
        Return Send(New HttpRequestMessage(HttpMethod.Get, url))
    End Function

    ''' <summary>Posts the current page's form: its hidden and text inputs, chosen radio buttons and lists' selected options, the given fields, and __EVENTTARGET.</summary>
    Public Function PostBack(ByVal url As String, ByVal eventTarget As String, ParamArray fields() As String) As String
        Dim values As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Page, "<input[^>]*>")
            Dim name = Regex.Match(input.Value, "name=""([^""]*)""").Groups(1).Value
            If name <> "" AndAlso Not Regex.IsMatch(input.Value, "type=""(checkbox|submit|image|button)""") AndAlso Not input.Value.Contains("disabled=""disabled""") AndAlso Not (input.Value.Contains("type=""radio""") AndAlso Not input.Value.Contains("checked")) Then values(name) = WebUtility.HtmlDecode(Regex.Match(input.Value, "value=""([^""]*)""").Groups(1).Value)
        Next
        For Each selectTag As Match In Regex.Matches(Page, "<select[^>]*name=""([^""]*)""[\s\S]*?</select>")
            values(selectTag.Groups(1).Value) = WebUtility.HtmlDecode(Regex.Match(selectTag.Value, "<option[^>]*selected[^>]*value=""([^""]*)""|<option[^>]*value=""([^""]*)""[^>]*selected").Groups.Cast(Of Group)().Skip(1).FirstOrDefault(Function(g) g.Success)?.Value)
        Next
        values("__EVENTTARGET") = eventTarget
        For i As Integer = 0 To fields.Length - 1 Step 2
            values(fields(i)) = fields(i + 1)
        Next
        Return Send(New HttpRequestMessage(HttpMethod.Post, url) With {.Content = New FormUrlEncodedContent(values)})
    End Function

    ''' <summary>
    ''' Opens ~/passwords/shared/editpasswordlist.aspx for the list of the password with this title, as a user reaches it: the home
    ''' page's search finds the password and its row menu chooses the list for the session.
    ''' </summary>
    Public Function OpenListSettings(ByVal title As String) As String
        Database.Scalar("UPDATE useraccounts SET docksettings = 'Zone1:Search Passwords:True' WHERE userid = 'SECURITY\admin'")
        [Get]("/passwords/shared/default.aspx")
        PostBack("/passwords/shared/default.aspx", "", "SearchPasswordsDock$RadComboBox1", title, "SearchPasswordsDock$SearchButton.x", "1", "SearchPasswordsDock$SearchButton.y", "1")
        Dim menu = Regex.Match(Page, "__doPostBack\(&#39;([^&]*SearchPasswordsRadMenu)&#39;,&#39;([^&]*)&#39;\)"" class=""rmLink""><img[^>]*/><span class=""rmText"">View Individual Password Permissions<").Groups
        Assert.True(menu(1).Success)
        PostBack("/passwords/shared/default.aspx", menu(1).Value, "__EVENTARGUMENT", menu(2).Value)
        Return [Get]("/passwords/shared/editpasswordlist.aspx")
    End Function

    Private Function Send(ByVal request As HttpRequestMessage) As String
        Using response As HttpResponseMessage = client.Send(request)
            Status = response.StatusCode
            Location = If(response.Headers.Location?.OriginalString, "")
            Page = response.Content.ReadAsStringAsync().Result
        End Using
        Return Page
    End Function

End Class

''' <summary>Reads the database behind the stand-in directly, to see what a job wrote.</summary>
Public Module Database

    Public Function Scalar(ByVal sql As String) As Object
        Using connection As New Npgsql.NpgsqlConnection("Host=/var/run/postgresql;Username=root;Database=passwordstate")
            connection.Open()
            Using command As New Npgsql.NpgsqlCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
