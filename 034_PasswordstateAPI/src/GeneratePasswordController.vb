Imports System.Net
Imports System.Linq
Imports System.Data.SqlClient
Imports System.Web.Http
Imports System.Web.Http.Description

''' <summary>
''' Web API controller that returns generated passwords through six GetRandomPassword overloads:
''' default settings, a quantity, explicit generator options (one password or many), a generator ID,
''' and a generator ID with a quantity. Web API chooses among them by which parameters the request
''' supplies. Each overload repeats the same guard sequence before generating: maintenance mode, the
''' ban on query-string keys when PreventAPIKeyQS is set, the allowed IP ranges, and then an exact
''' match against PasswordGeneratorAPIKey.
''' </summary>
Public Class GeneratePasswordController
    Inherits ApiController

    ''' <summary>
    ''' Default overload: after the shared checks, one password is requested from
    ''' Common.GetRandomPassword without any caller-supplied settings.
    ''' </summary>
    Public Function GetRandomPassword(Optional ByVal APIKey As String = "") As IEnumerable(Of GeneratePassword)

        Common.CheckMaintenanceMode()

        ' The query-string ban is tested before the IP range check and applies only when a
        ' non-empty APIKey was passed in the query string.
        If SystemSettings.PreventAPIKeyQS And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If Not (SystemSettings.ValidIPAddress) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim HeaderAPIKey As String = ""

        ' A non-empty query-string key replaces the header entirely. The header is read only when
        ' no query-string key was given, and then only its first value.
        If APIKey <> "" Then
            HeaderAPIKey = APIKey
        Else
            If Not (Request.Headers.Contains("APIKey")) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
            End If
            HeaderAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        ' The key is compared by plain string inequality against PasswordGeneratorAPIKey, a
        ' separate key from the system-wide one the folder endpoints validate through
        ' Common.ValidateAPIKey.
        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        ' The first argument 1 sits where the generator-ID overloads pass PasswordGeneratorID, and
        ' the second is the quantity, here one password.
        Return Common.GetRandomPassword(1, 1, 0)

    End Function

    ''' <summary>
    ''' Quantity overload: the guard sequence and key resolution match the default overload.
    ''' </summary>
    Public Function GetRandomPassword(ByVal Qty As String, Optional ByVal APIKey As String = "") As IEnumerable(Of GeneratePassword)

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If Not (SystemSettings.ValidIPAddress) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim HeaderAPIKey As String = ""

        If APIKey <> "" Then
            HeaderAPIKey = APIKey
        Else
            If Not (Request.Headers.Contains("APIKey")) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
            End If
            HeaderAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        ' Qty is passed on as the string it arrived as; unlike the option-based quantity overload
        ' below, no format check is made on it here. The leading 1 is the same value the default
        ' overload uses, so only the quantity differs between the two.
        Return Common.GetRandomPassword(1, Qty, 0)

    End Function

    ''' <summary>
    ''' Option-based overload that builds one password from the settings in the request rather than
    ''' from a generator ID, and returns a single GeneratePassword instead of a list.
    ''' </summary>
    Public Function GetRandomPassword(ByVal IncludeAlphaSpecial As Boolean, _
                                 ByVal IncludeWordPhrases As Boolean, _
                                 ByVal minLength As Integer, _
                                 ByVal maxLength As Integer, _
                                 ByVal lowerCaseChars As Boolean, _
                                 ByVal upperCaseChars As Boolean, _
                                 ByVal numericChars As Boolean, _
                                 ByVal higherAlphaRatio As Boolean, _
                                 ByVal ambiguousChars As Boolean, _
                                 ByVal specialChars As Boolean, _
                                 ByVal specialCharsText As String, _
                                 ByVal bracketChars As Boolean, _
                                 ByVal bracketCharsText As String, _
                                 ByVal NumberOfWords As Integer, _
                                 ByVal MaxWordLength As Integer, _
                                 ByVal PrefixAppend As String, _
                                 ByVal SeparateWords As String, _
                                 ByVal ExcludeChars As String, _
                                 ByVal GeneratePattern As Boolean, _
                                 ByVal Pattern As String, _
                                 Optional ByVal APIKey As String = "") As GeneratePassword

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If Not (SystemSettings.ValidIPAddress) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim HeaderAPIKey As String = ""

        ' Same key resolution as the default overload: the query string wins, otherwise the first
        ' APIKey header value is used.
        If APIKey <> "" Then
            HeaderAPIKey = APIKey
        Else
            If Not (Request.Headers.Contains("APIKey")) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
            End If
            HeaderAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        ' The caller's options are forwarded to RandomPassword.Generate in their declared order,
        ' with the literal 0 placed between SeparateWords and ExcludeChars.
        Return New GeneratePassword() With { _
                .Password = RandomPassword.Generate(IncludeAlphaSpecial, _
                                                    IncludeWordPhrases, _
                                                    minLength, _
                                                    maxLength, _
                                                    lowerCaseChars, _
                                                    upperCaseChars, _
                                                    numericChars, _
                                                    higherAlphaRatio, _
                                                    ambiguousChars, _
                                                    specialChars, _
                                                    specialCharsText, _
                                                    bracketChars, _
                                                    bracketCharsText, _
                                                    NumberOfWords, _
                                                    MaxWordLength, _
                                                    PrefixAppend, _
                                                    SeparateWords, _
                                                    0, _
                                                    ExcludeChars, _
                                                    GeneratePattern, _
                                                    Pattern) _
                                                    }

    End Function

    ''' <summary>
    ''' Takes the same options plus Qty, generates Qty passwords, and retries when a password
    ''' repeats, so the list normally holds distinct values.
    ''' </summary>
    Public Function GetRandomPassword(ByVal IncludeAlphaSpecial As Boolean, _
                                 ByVal IncludeWordPhrases As Boolean, _
                                 ByVal minLength As Integer, _
                                 ByVal maxLength As Integer, _
                                 ByVal lowerCaseChars As Boolean, _
                                 ByVal upperCaseChars As Boolean, _
                                 ByVal numericChars As Boolean, _
                                 ByVal higherAlphaRatio As Boolean, _
                                 ByVal ambiguousChars As Boolean, _
                                 ByVal specialChars As Boolean, _
                                 ByVal specialCharsText As String, _
                                 ByVal bracketChars As Boolean, _
                                 ByVal bracketCharsText As String, _
                                 ByVal NumberOfWords As Integer, _
                                 ByVal MaxWordLength As Integer, _
                                 ByVal PrefixAppend As String, _
                                 ByVal SeparateWords As String, _
                                 ByVal ExcludeChars As String, _
                                 ByVal GeneratePattern As Boolean, _
                                 ByVal Pattern As String, _
                                 ByVal Qty As String, _
                                 Optional ByVal APIKey As String = "") As IEnumerable(Of GeneratePassword)

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If Not (SystemSettings.ValidIPAddress) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim HeaderAPIKey As String = ""

        If APIKey <> "" Then
            HeaderAPIKey = APIKey
        Else
            If Not (Request.Headers.Contains("APIKey")) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
            End If
            HeaderAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        ' ListOfPasswords records what has been generated so far for the duplicate test, and
        ' DuplicateRetries counts rejected duplicates across the whole request.
        Dim returnList As New List(Of GeneratePassword)
        Dim ListOfPasswords() As String
        Dim DuplicateRetries As Integer = 0
        ' Accepts a positive whole number with no leading zero, an optional leading +, and an
        ' optional trailing "." followed only by zeros. For example, "5", "+12", "3." and "3.0"
        ' pass, while "0", "05", "-1" and "2.5" are refused.
        Dim RegexpInteger As New System.Text.RegularExpressions.Regex("^[+]?[1-9]\d*\.?[0]*$")

        ' An empty Qty and a badly formed Qty get the same 400 message; an empty string would not
        ' match the pattern anyway.
        If Qty = "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("Must specify a positive Integer for the Quantity of passwords you would like to generate.", 0), True)
        ElseIf Not (RegexpInteger.IsMatch(Qty)) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("Must specify a positive Integer for the Quantity of passwords you would like to generate.", 0), True)
        Else
            ' ReDim with upper bound Qty gives Qty + 1 slots, indices 0 to Qty. Only 0 to Qty - 1
            ' get filled, so for Qty "3" slot 3 stays Nothing.
            ReDim ListOfPasswords(CInt(Qty))

            ' Next loop that will retry the GeneratePassword() function if a duplicate password is generated
            For i As Double = 0 To Qty - 1

                Dim GeneratePasswordModel As New GeneratePassword() With { _
                        .Password = RandomPassword.Generate(IncludeAlphaSpecial, _
                                                            IncludeWordPhrases, _
                                                            minLength, _
                                                            maxLength, _
                                                            lowerCaseChars, _
                                                            upperCaseChars, _
                                                            numericChars, _
                                                            higherAlphaRatio, _
                                                            ambiguousChars, _
                                                            specialChars, _
                                                            specialCharsText, _
                                                            bracketChars, _
                                                            bracketCharsText, _
                                                            NumberOfWords, _
                                                            MaxWordLength, _
                                                            PrefixAppend, _
                                                            SeparateWords, _
                                                            0, _
                                                            ExcludeChars, _
                                                            GeneratePattern, _
                                                            Pattern) _
                                                            }

                ' A password is kept when it is not yet in ListOfPasswords, or once 100 duplicates
                ' have been rejected in this request. Because DuplicateRetries is never reset per
                ' slot, every later duplicate in the same request is then accepted as well.
                If System.Array.IndexOf(ListOfPasswords, GeneratePasswordModel.Password) = -1 OrElse DuplicateRetries >= 100 Then
                    ListOfPasswords(i) = GeneratePasswordModel.Password
                    returnList.Add(GeneratePasswordModel)
                Else
                    DuplicateRetries += 1
                    ' Cancels the coming increment of Next, so the same slot is generated again.
                    i -= 1
                End If

            Next
        End If
        ' Only returnList leaves the method; the tracking array is released here.
        Erase ListOfPasswords
        Return returnList

    End Function

    ''' <summary>
    ''' Generator-ID overload: after the shared checks, one password is produced by passing
    ''' PasswordGeneratorID and a quantity of 1 to Common.GetRandomPassword.
    ''' </summary>
    Public Function GetRandomPassword(ByVal PasswordGeneratorID As Integer, Optional ByVal APIKey As String = "") As IEnumerable(Of GeneratePassword)

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If Not (SystemSettings.ValidIPAddress) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim HeaderAPIKey As String = ""

        If APIKey <> "" Then
            ' Same key resolution as the other overloads: the query string wins, otherwise the
            ' first APIKey header value is used.
            HeaderAPIKey = APIKey
        Else
            If Not (Request.Headers.Contains("APIKey")) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
            End If
            HeaderAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        Return Common.GetRandomPassword(PasswordGeneratorID, 1, 0)

    End Function

    ''' <summary>
    ''' Same as the generator-ID overload, except that Qty is an Integer rather than a string and is
    ''' passed on without a range check.
    ''' </summary>
    Public Function GetRandomPassword(ByVal PasswordGeneratorID As Integer, ByVal Qty As Integer, Optional ByVal APIKey As String = "") As IEnumerable(Of GeneratePassword)

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If Not (SystemSettings.ValidIPAddress) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim HeaderAPIKey As String = ""

        If APIKey <> "" Then
            HeaderAPIKey = APIKey
        Else
            If Not (Request.Headers.Contains("APIKey")) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
            End If
            HeaderAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        ' This is the only overload that forwards both a caller-chosen generator ID and a
        ' caller-chosen quantity.
        Return Common.GetRandomPassword(PasswordGeneratorID, Qty, 0)

    End Function

End Class
