Imports System.Linq
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Dynamic
Imports System.Web
Imports System.Configuration
Imports System.Data.SqlClient
Imports PasswordstateAPI.Passwordstate
Imports System.Security.Cryptography.X509Certificates
Imports System.Security
Imports System.Net.Security
Imports System.Web.Http.Filters
Imports System.Web.Http.Controllers
Imports System.Configuration.ConfigurationManager

Public Class IPAddressRange
    ''' <summary>
    ''' the address family of the range
    ''' </summary>
    Private ReadOnly addressFamily As AddressFamily

    ''' <summary>
    ''' the bytes of the first IP address in the range
    ''' </summary>
    Private ReadOnly lowerBytes As Byte()

    ''' <summary>
    ''' the bytes of the last IP address in the range
    ''' </summary>
    Private ReadOnly upperBytes As Byte()

    Public Sub New(lower As IPAddress, upper As IPAddress)
        Me.addressFamily = lower.AddressFamily
        Me.lowerBytes = lower.GetAddressBytes()
        Me.upperBytes = upper.GetAddressBytes()
    End Sub
    ''' <summary>
    ''' Determines whether the address lies within this range of IP addresses.
    ''' </summary>
    Public Function IsInRange(address As System.Net.IPAddress) As Boolean
        If address.AddressFamily <> addressFamily Then
            Return False
        End If

        Dim addressBytes As Byte() = address.GetAddressBytes()

        Dim lowerBoundary As Boolean = True, upperBoundary As Boolean = True

        Dim i As Integer = 0
        While i < lowerBytes.Length AndAlso (lowerBoundary OrElse upperBoundary)
            If (lowerBoundary AndAlso addressBytes(i) < lowerBytes(i)) OrElse (upperBoundary AndAlso addressBytes(i) > upperBytes(i)) Then
                Return False
            End If

            lowerBoundary = lowerBoundary And (addressBytes(i) = lowerBytes(i))
            upperBoundary = upperBoundary And (addressBytes(i) = upperBytes(i))
            Math.Max(System.Threading.Interlocked.Increment(i), i - 1)
        End While

        Return True
    End Function
End Class
Public Class AuthorizeIPAddressAttribute
    Inherits ActionFilterAttribute
    Public Overrides Sub OnActionExecuting(actionContext As HttpActionContext)
        If Not IsIpAddressValid(Common.GetIPAddress().Trim()) Then
            SystemSettings.ValidIPAddress = False
        Else
            SystemSettings.ValidIPAddress = True
        End If
    End Sub
    Public Shared Function IsIpAddressValid(ipAddress As String) As Boolean
        Dim strSQL As String = ""
        Dim strAllowedList As String = ""
        Dim FoundMatchingAddress As Boolean = False
        Dim IPStart As String = ""
        Dim IPStop As String = ""

        ' Check if calling the url locally, by checking if the current host machine name is the same as the request url
        ' Allows for when they are calling from a web browser from their admin machine
        Dim CurrentServerIPAddress As String = Convert.ToString(Dns.GetHostEntry(Dns.GetHostName()).AddressList.FirstOrDefault(Function(ip) ip.AddressFamily = AddressFamily.InterNetwork))
        If CurrentServerIPAddress <> "" AndAlso ipAddress = CurrentServerIPAddress Then
            FoundMatchingAddress = True
        Else
            Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                sqlConnection1.Open()

                strSQL = "SELECT APIAllowedIPRanges FROM [SystemSettings]"
                Dim sqlCommand1 As New SqlCommand(strSQL, sqlConnection1)
                Dim reader As SqlDataReader = sqlCommand1.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read()
                        strAllowedList = Crypto.AES_Decrypt(Common.CheckNullByte(reader("APIAllowedIPRanges")))
                    End While
                End If
                reader.Dispose()
                sqlCommand1.Dispose()
                sqlConnection1.Dispose()
            End Using

            If strAllowedList <> "" Then
                strAllowedList = Convert.ToString("::1,127.0.0.1," & strAllowedList)

                ' Now step through each IP address or range, and break them out into Start and End arrays
                For Each item In strAllowedList.Trim.Split(New Char() {","c}).Select(Function(s) s.Trim())
                    Dim IPRange As Boolean = False

                    If item = "::1" Then
                        IPStart = "::1"
                        IPStop = "::1"
                    ElseIf item = "127.0.0.1" Then
                        IPStart = "127.0.0.1"
                        IPStop = "127.0.0.1"
                    ElseIf item.EndsWith("*") Then
                        If item.EndsWith("*.*.*") = True Then
                            IPStart = Left(item, item.Length - 5) & "0.0.1"
                            IPStop = Left(item, item.Length - 5) & "255.255.255"
                        ElseIf item.EndsWith("*.*") = True Then
                            IPStart = Left(item, item.Length - 3) & "0.1"
                            IPStop = Left(item, item.Length - 3) & "255.255"
                        Else
                            IPStart = Left(item, item.Length - 1) & "1"
                            IPStop = Left(item, item.Length - 1) & "255"
                        End If
                    ElseIf item.IndexOf("-") <> -1 Then
                        Dim ArrIP = item.Trim.Split(New Char() {"-"c})
                        IPStart = ArrIP(0)
                        IPStop = ArrIP(1)
                    Else
                        Dim RegExIPAddress As New System.Text.RegularExpressions.Regex("^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$")
                        If RegExIPAddress.IsMatch(item) Then
                            IPStart = item
                            IPStop = item
                        End If
                    End If

                    If IPStart = "" Or IPStop = "" Then
                        FoundMatchingAddress = False
                    Else
                        Dim range As New IPAddressRange(System.Net.IPAddress.Parse(IPStart), System.Net.IPAddress.Parse(IPStop))
                        IPRange = range.IsInRange(System.Net.IPAddress.Parse(ipAddress))
                    End If

                    If IPRange = True Then
                        Return True
                    End If

                Next

                ' Just in case someone has left a blank field in the System Settings, will just set it to true
            Else
                FoundMatchingAddress = True
            End If
        End If

        Return FoundMatchingAddress

    End Function

    Public Shared Function IsIpAddressValidForPasswordList(addresses As String) As Boolean
        Dim IpAddressIsValid As Boolean = False
        Dim IPStart As String = ""
        Dim IPStop As String = ""
        Dim clientIPAddress As String = ""
        clientIPAddress = Common.GetIPAddress()

        addresses = Convert.ToString("::1,127.0.0.1," & addresses)
        For Each item In addresses.Trim.Split(New Char() {","c}).Select(Function(s) s.Trim())
            Dim IPRange As Boolean = False

            If item = "::1" Then
                IPStart = "::1"
                IPStop = "::1"
            ElseIf item = "127.0.0.1" Then
                IPStart = "127.0.0.1"
                IPStop = "127.0.0.1"
            ElseIf item.EndsWith("*") Then
                If item.EndsWith("*.*.*") = True Then
                    IPStart = Left(item, item.Length - 5) & "0.0.1"
                    IPStop = Left(item, item.Length - 5) & "255.255.255"
                ElseIf item.EndsWith("*.*") = True Then
                    IPStart = Left(item, item.Length - 3) & "0.1"
                    IPStop = Left(item, item.Length - 3) & "255.255"
                Else
                    IPStart = Left(item, item.Length - 1) & "1"
                    IPStop = Left(item, item.Length - 1) & "255"
                End If
            ElseIf item.IndexOf("-") <> -1 Then
                Dim ArrIP = item.Trim.Split(New Char() {"-"c})
                IPStart = ArrIP(0)
                IPStop = ArrIP(1)
            Else
                Dim RegExIPAddress As New System.Text.RegularExpressions.Regex("^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$")
                If RegExIPAddress.IsMatch(item) Then
                    IPStart = item
                    IPStop = item
                End If
            End If

            If IPStart = "" Or IPStop = "" Then
                IpAddressIsValid = False
            Else
                Dim range As New IPAddressRange(IPAddress.Parse(IPStart), IPAddress.Parse(IPStop))
                IPRange = range.IsInRange(IPAddress.Parse(clientIPAddress))
            End If

            If IPRange = True Then
                Return True
            End If
        Next


        Return IpAddressIsValid
    End Function

End Class

Public Class CodePage

    ' CodePage        Description
    ' ---------       -------------------------
    ' 37              IBM037
    ' 437             IBM437
    ' 500             IBM500
    ' 708             ASMO-708
    ' 709             Unicode (Big-Endian)
    ' 737             DOS Arabic
    ' 775             IBM852
    ' 850             Western European (DOS)
    ' 852             IBM852
    ' 855             ibm855
    ' 857             IBM857
    ' 858             IBM00858
    ' 860             IBM860
    ' 861             IBM861
    ' 862             DOS Hebrew
    ' 863             IBM863
    ' 864             IBM864
    ' 865             IBM865
    ' 866             Cyrillic (IBM866)
    ' 869             IBM869
    ' 870             IBM870
    ' 874             Thai (Windows)
    ' 875             IBM875
    ' 932             Japanese (Shift JIS)
    ' 936             Chinese Simplified (GB2312)
    ' 949             Korean
    ' 950             Chinese Traditional (Big5)
    ' 1026            IBM1026
    ' 1047            IBM01047
    ' 1140            IBM01140
    ' 1141            IBM01141
    ' 1142            IBM01142
    ' 1143            IBM01143
    ' 1144            IBM01144
    ' 1145            IBM01145
    ' 1146            IBM01146
    ' 1147            IBM01147
    ' 1148            IBM01148
    ' 1149            IBM01149
    ' 1200            Unicode (UTF-16)
    ' 1201            Unicode (UTF-16 Big-Endian)
    ' 1250            Central European (Windows)
    ' 1251            Cyrillic (Windows)
    ' 1252            Western European (Windows)
    ' 1253            Greek (Windows)
    ' 1254            Turkish (Windows)
    ' 1255            Hebrew (Windows)
    ' 1256            Arabic (Windows)
    ' 1257            Baltic (Windows)
    ' 1258            Vietnamese (Windows)
    ' 1361            Korean (Johab)
    ' 10000           Western European (Mac)
    ' 10001           Japanese (Mac)
    ' 10002           Chinese Traditional (Mac)
    ' 10003           Korean (Mac)
    ' 10004           Arabic (Mac)
    ' 10005           Hebrew (Mac)
    ' 10006           Greek (Mac)
    ' 10007           Cyrillic (Mac)
    ' 10008           Chinese Simplified (Mac)
    ' 10010           Romanian (Mac)
    ' 10017           Ukrainian (Mac)
    ' 10021           Thai (Mac)
    ' 10029           Central European (Mac)
    ' 10079           Icelandic (Mac)
    ' 10081           Turkish (Mac)
    ' 12000           Unicode (UTF-32)
    ' 12001           Unicode (UTF-32 Big-Endian)
    ' 20000           Chinese Traditional (CNS)
    ' 20001           TCA
    ' 20002           Chinese Traditional (Eten)
    ' 20003           IBM5550
    ' 20004           TeleText
    ' 20005           Wang
    ' 20105           IA5 (IRV International Alphabet No. 5, 7-bit)
    ' 20106           IA5 German (7-bit)
    ' 20107           IA5 Swedish (7-bit)
    ' 20108           IA5 Norwegian (7-bit)
    ' 20127           US-ASCII (7-bit)
    ' 20261           T.61
    ' 20269           ISO-6937
    ' 20273           IBM273
    ' 20277           IBM277
    ' 20278           IBM278
    ' 20280           IBM280ins
    ' 20284           IBM284
    ' 20285           IBM285
    ' 20290           IBM290
    ' 20297           IBM297
    ' 20420           IBM420
    ' 20423           IBM423
    ' 20424           IBM424
    ' 20833           ks_c_5601-1987
    ' 20838           IBM-Thai
    ' 20866           koi8-r
    ' 20871           IBM871
    ' 20880           IBM880
    ' 20905           IBM905
    ' 20924           IBM00924
    ' 20932           EUC-JP
    ' 20936           x-cp20936
    ' 20949           x-cp20949
    ' 21025           cp1025
    ' 21027           IBM038
    ' 21866           koi8-u
    ' 28591           Western European (ISO)
    ' 28592           Central European (ISO)
    ' 28593           Turkish (Latin-5)
    ' 28594           Nordic (Latin-6)
    ' 28595           Cyrillic (Latin-7)
    ' 28596           Arabic (ISO)
    ' 28597           Greek (ISO)
    ' 28598           Hebrew (ISO-Visual)
    ' 28599           Turkish (DOS)
    ' 28605           Nordic (Latin-6)
    ' 29001           Europa
    ' 38598           Hebrew (ISO-Logical)
    ' 50220           Japanese (JIS)
    ' 50221           Japanese (JIS Allows 1 byte Kana)
    ' 50222           Japanese (JIS Allows 1 byte Kana - SO/SI)
    ' 50225           Korean (ISO)
    ' 50227           Chinese Simplified (ISO-2022)
    ' 50229           x-cp50229
    ' 50930           EBCDIC Japanese (Katakana) Extended
    ' 50931           EBCDIC US-Canada and Japanese
    ' 50933           EBCDIC Korean Extended and Korean
    ' 50935           EBCDIC Simplified Chinese Extended and Simplified Chinese
    ' 50936           EBCDIC Simplified Chinese
    ' 50937           EBCDIC US-Canada and Traditional Chinese
    ' 50939           EBCDIC Japanese (Latin) Extended and Japanese
    ' 51932           EUC-JP
    ' 51936           EUC-CN
    ' 51949           EUC-KR
    ' 52936           HZ-GB-2312
    ' 54936           Chinese Simplified GB18030
    ' 57002           x-iscii-de
    ' 57003           x-iscii-be
    ' 57004           x-iscii-ta
    ' 57005           x-iscii-te
    ' 57006           x-iscii-as
    ' 57007           x-iscii-or
    ' 57008           x-iscii-ka
    ' 57009           x-iscii-ma
    ' 57010           x-iscii-gu
    ' 57011           x-iscii-pa
    ' 65000           Unicode (UTF-7)
    ' 65001           Unicode (UTF-8)

    Private _CodePage As String
    Private _Description As String


    Public Property Codepage() As String
        Get
            Return _CodePage
        End Get
        Set(ByVal value As String)
            _CodePage = value
        End Set
    End Property


    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
        End Set
    End Property


    Public Sub New(NewCodePage As String, NewDescription As String)
        Codepage = NewCodePage
        Description = NewDescription
    End Sub

End Class
