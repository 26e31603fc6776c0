Imports System.Web.Http
Imports System.Web.Mvc
Imports System.Web.Optimization
Imports System.Web.Routing
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.Http
Imports System.Net.Http.Formatting

''' <summary>
''' Hooks the ASP.NET application lifecycle: Application_Start configures Web API once at startup,
''' and Application_BeginRequest runs on every incoming request.
''' </summary>
Public Class WebApiApplication
    Inherits System.Web.HttpApplication

    ''' <summary>
    ''' Adds HSTS to each response. The max-age of 31536000 seconds is 365 × 86400, so browsers keep
    ''' using HTTPS for this host for a year.
    ''' </summary>
    Sub Application_BeginRequest()
        Dim requestScheme As String = Request.Url.Scheme

        ' The header is only sent over https, because browsers ignore Strict-Transport-Security
        ' when it arrives over plain http.
        If requestScheme = "https" Then
            Response.AddHeader("Strict-Transport-Security", "max-age=31536000")
        End If
    End Sub


    Sub Application_Start()

        ' These filters go into the Web API global configuration, so they apply to every API
        ' controller action rather than to MVC controllers.
        GlobalConfiguration.Configuration.Filters.Add(New AuthorizeIPAddressAttribute())
        GlobalConfiguration.Configuration.Filters.Add(New CustomHttpsAttribute())

        ' Runs once, during startup and before any routes are registered, so it completes before
        ' the first request is routed.
        Common.QuerySystemSettings()

        AreaRegistration.RegisterAllAreas()
        WebApiConfig.Register(GlobalConfiguration.Configuration)
        FilterConfig.RegisterGlobalFilters(GlobalFilters.Filters)
        RouteConfig.RegisterRoutes(RouteTable.Routes)
        BundleConfig.RegisterBundles(BundleTable.Bundles)


        ' The value is lower-cased, so only "false" or "active" (in any case) make this an active
        ' node; "true", "passive", a typo or any other value makes it passive. If the key is
        ' missing, ToString on Nothing throws and startup fails.
        Select Case ConfigurationManager.AppSettings("PassiveNode").ToString().ToLower()
            Case "false", "active"
                Common.PassiveNode = False
            Case Else
                Common.PassiveNode = True
        End Select


        ' Add handler for catching badly called API Requests
        GlobalConfiguration.Configuration.MessageHandlers.Add(New CustomModifyingErrorMessageDelegatingHandler())

        ' CLear out the default XML, so any unsupport request for XML will be returned as JSON
        GlobalConfiguration.Configuration.Formatters.XmlFormatter.SupportedMediaTypes.Clear()

        ' Adds the ability to specific json or xml formats when querying the API
        GlobalConfiguration.Configuration.Formatters.JsonFormatter.MediaTypeMappings.Add(New QueryStringMapping("format", "json", "application/json"))
        GlobalConfiguration.Configuration.Formatters.XmlFormatter.MediaTypeMappings.Add(New QueryStringMapping("format", "xml", "text/xml"))

    End Sub

End Class


' Add handler for catching badly called API Requests
Public Class CustomModifyingErrorMessageDelegatingHandler
    Inherits DelegatingHandler

    ''' <summary>
    ''' Sits in the Web API message pipeline. It passes the request on unchanged and rewrites only
    ''' those responses whose content is an HttpError.
    ''' </summary>
    Protected Overrides Function SendAsync(ByVal request As HttpRequestMessage, ByVal cancellationToken As Threading.CancellationToken) As Threading.Tasks.Task(Of HttpResponseMessage)

        Dim RequestContext As HttpContext = HttpContext.Current ' the continuation runs without the request's context; auditing reads it
        Return MyBase.SendAsync(request, cancellationToken).ContinueWith(Function(responseToCompleteTask As Task(Of HttpResponseMessage))
                                                                             HttpContext.Current = RequestContext

                                                                             ' Result is read outside the Try. If the inner
                                                                             ' pipeline faulted, the exception surfaces here,
                                                                             ' wrapped in an AggregateException, instead of
                                                                             ' becoming the JSON error below.
                                                                             Dim response As HttpResponseMessage = responseToCompleteTask.Result
                                                                             Dim NewResponse As HttpResponseMessage = Nothing
                                                                             Dim ErrorMessage As String = ""
                                                                             Dim counter As Integer = 0
                                                                             ' The setting is read on every response as a string.
                                                                             ' The comparisons with True below rely on Visual
                                                                             ' Basic's string-to-Boolean conversion.
                                                                             Dim FullHttpResponseDebug As String = ConfigurationManager.AppSettings("FullHttpResponseDebug")
                                                                             Dim HttpContentString As String = ""

                                                                             Try

                                                                                 Dim content As HttpError = Nothing

                                                                                 ' TryGetContentValue succeeds only when the response
                                                                                 ' is ObjectContent carrying an HttpError; any other
                                                                                 ' response skips the auditing and rewriting.
                                                                                 If response.TryGetContentValue(content) = True Then
                                                                                     Common.AddAuditing("Failed API Call", "Failed API Call: " & content.Message, 0, 0, 2, "", "WebAPI", "Web API", "Account")

                                                                                     ' HttpError is a dictionary, so its values are
                                                                                     ' walked by index in enumeration order, and empty
                                                                                     ' values are skipped.
                                                                                     While counter < content.Count
                                                                                         If content.Values.ElementAtOrDefault(counter).ToString() <> "" Then
                                                                                             ' In debug mode every value is kept, including
                                                                                             ' multi-line ones such as stack traces. Otherwise a
                                                                                             ' value containing a line feed is dropped. For
                                                                                             ' example, values "Bad id" and "at X" + vbLf + "at
                                                                                             ' Y" yield "Bad id, ".
                                                                                             If FullHttpResponseDebug = True Then
                                                                                                 ErrorMessage = ErrorMessage & content.Values.ElementAtOrDefault(counter).ToString() & ", "
                                                                                             ElseIf content.Values.ElementAtOrDefault(counter).ToString.IndexOf(vbLf) = -1 And content.Values.ElementAtOrDefault(counter).ToString.IndexOf(vbCrLf) = -1 Then
                                                                                                 ErrorMessage = ErrorMessage & content.Values.ElementAtOrDefault(counter).ToString() & ", "
                                                                                             End If
                                                                                         End If
                                                                                         counter += 1
                                                                                     End While

                                                                                     ' Removes the trailing separator: "A, B, " becomes
                                                                                     ' "A, B". If no value was kept, the message stays
                                                                                     ' empty.
                                                                                     Dim trimEndChars As Char() = {","c, " "c}
                                                                                     ErrorMessage = ErrorMessage.TrimEnd(trimEndChars)

                                                                                     If FullHttpResponseDebug = True Then
                                                                                         ' Debug mode discards the original status code and
                                                                                         ' always returns 500. The joined message is
                                                                                         ' serialized by whichever formatter content
                                                                                         ' negotiation picks.
                                                                                         NewResponse = request.CreateResponse(Net.HttpStatusCode.InternalServerError, ErrorMessage)
                                                                                     Else
                                                                                         ' Builds the JSON body by hand.
                                                                                         ' JavaScriptStringEncode escapes quotes and
                                                                                         ' backslashes in the reason phrase and message, so
                                                                                         ' they cannot break the array's structure.
                                                                                         HttpContentString = "[{""errors"":[{""message"":""" & HttpUtility.JavaScriptStringEncode(response.ReasonPhrase) & """},{""phrase"":""" & HttpUtility.JavaScriptStringEncode(ErrorMessage) & """}]}]"
                                                                                         ' Outside debug mode, the original status code is
                                                                                         ' preserved. StringContent defaults to a text/plain
                                                                                         ' content type even though the body is JSON text.
                                                                                         NewResponse = New HttpResponseMessage(response.StatusCode)
                                                                                         NewResponse.Content = New StringContent(HttpContentString)
                                                                                         ' The reason phrase carries the same text as the
                                                                                         ' body.
                                                                                         NewResponse.ReasonPhrase = HttpContentString
                                                                                     End If
                                                                                 Else
                                                                                     ' Successful responses, and errors that are not
                                                                                     ' HttpError objects, pass through untouched.
                                                                                     NewResponse = response
                                                                                 End If

                                                                             Catch ex As Exception
                                                                                 ' Any exception inside the Try, such as a failure in
                                                                                 ' auditing or in converting the debug setting,
                                                                                 ' produces a generic "Invalid API Call" body that
                                                                                 ' carries the exception message and keeps the
                                                                                 ' original status code.
                                                                                 HttpContentString = "[{""errors"":[{""message"":""Invalid API Call""},{""phrase"":""Error = " & HttpUtility.JavaScriptStringEncode(ex.Message.ToString) & """}]}]"
                                                                                 NewResponse = New HttpResponseMessage(response.StatusCode)
                                                                                 NewResponse.Content = New StringContent(HttpContentString)
                                                                                 NewResponse.ReasonPhrase = HttpContentString
                                                                             End Try

                                                                             Return NewResponse
                                                                         End Function)
    End Function
End Class
