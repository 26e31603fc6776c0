Imports System.Net
Imports System.Net.Http
Imports System.Net.Sockets
Imports System.Web.Http
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.DirectoryServices
Imports System.Security.Cryptography
Imports System.Text
Imports PasswordstateAPI.Passwordstate

''' <summary>
''' The logins the mobile site hands on to the API (no API key): api/authenticate/ActiveDirectory binds to the
''' user's domain (ADDomains) with the user's own credentials; api/authenticate/SecurID asks the RSA Authentication
''' Manager through its RADIUS interface (the RADIUS server of System Settings) and answers with the RSA ACM code.
''' </summary>
Public Class AuthenticateController
    Inherits System.Web.Http.ApiController

    ''' <summary>
    ''' This action requires HTTP POST; the AuthenticateApi route maps
    ''' api/authenticate/ActiveDirectory to it by ActionName.
    ''' </summary>
    <HttpPost()>
    <ActionName("ActiveDirectory")>
    Function PostActiveDirectory(<FromBody()> ByVal Account As ADAccount) As HttpResponseMessage
        ' Returns {"success":true} when the domain accepts a bind with the UserID (DOMAIN\UserName) and Password

        Dim success As Boolean = False

        Try
            ' The UserID must contain a backslash and the password must not be empty. A null
            ' Password equals "" in VB and is turned away here, while a null UserID throws and
            ' ends as False below.
            If Account IsNot Nothing AndAlso Account.UserID.Contains("\") AndAlso Account.Password <> "" Then
                Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    sqlConnection1.Open()
                    Dim command As New SqlCommand("SELECT FQDN, ADDomainLDAP FROM [ADDomains] WHERE ADDomainNetBIOS = @ADDomainNetBIOS", sqlConnection1)
                    command.Parameters.AddWithValue("@ADDomainNetBIOS", Account.UserID.Split("\")(0))
                    Using reader As SqlDataReader = command.ExecuteReader()
                        ' Tries each matching domain row until one validates. With no matching
                        ' row, success stays False.
                        While reader.Read() AndAlso Not success
                            success = Common.ValidatePasswordsInSync(reader("FQDN").ToString() & "/" & reader("ADDomainLDAP").ToString(), reader("ADDomainLDAP").ToString(), Account.UserID, Account.Password)
                        End While
                    End Using
                End Using
            End If
        Catch ex As Exception
            ' Any database or directory error gives the same False as a wrong password.
            success = False
        End Try

        ' The anonymous type serializes as {"success":true|false}, always with status 200.
        Return Request.CreateResponse(HttpStatusCode.OK, New With {success})

    End Function

    ''' <summary>
    ''' This action requires HTTP POST and is routed by ActionName as api/authenticate/SecurID.
    ''' </summary>
    <HttpPost()>
    <ActionName("SecurID")>
    Function PostSecurID(<FromBody()> ByVal Account As SecurIDAccount) As HttpResponseMessage
        ' Returns the RSA ACM code: 0 ACM_OK, 1 ACM_ACCESS_DENIED, 2 ACM_NEXT_CODE_REQUIRED, 5 ACM_NEW_PIN_REQUIRED, -1 no server

        Dim result As String = "1"

        Try
            ' Missing input leaves the result at "1", access denied, without contacting any
            ' server.
            If Account IsNot Nothing AndAlso Account.UserName <> "" AndAlso Account.Passcode <> "" Then
                Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    sqlConnection1.Open()
                    ' Only the first [SystemSettings] row is read, and with no row the result
                    ' stays "1".
                    Dim command As New SqlCommand("SELECT RADIUSServerIP, RADIUSServerPort, RADIUSSecret, RADIUSRetries, RADIUSReceiveTimeout FROM [SystemSettings]", sqlConnection1)
                    Using reader As SqlDataReader = command.ExecuteReader()
                        If reader.Read() Then
                            ' A DBNull port, retry count or timeout makes CInt throw, which ends
                            ' as "-1".
                            result = AskAuthenticationManager(reader("RADIUSServerIP").ToString(), CInt(reader("RADIUSServerPort")), Crypto.AES_Decrypt(Common.CheckNullByte(reader("RADIUSSecret"))),
                                                              CInt(reader("RADIUSRetries")), CInt(reader("RADIUSReceiveTimeout")), Account.UserName, Account.Passcode)
                        End If
                    End Using
                End Using
            End If
        Catch ex As Exception
            ' Every exception, including a user name too long for one byte of attribute length,
            ' becomes "-1", the same code as when no server answers.
            result = "-1"
        End Try

        ' Status is always 200, so the client must tell the outcome from the code string.
        Return Request.CreateResponse(Of String)(HttpStatusCode.OK, result)

    End Function

    ''' <summary>A RADIUS (RFC 2865) PAP Access-Request for the passcode; Accept, Reject or Challenge (its Reply-Message) become the ACM code.</summary>
    Private Shared Function AskAuthenticationManager(Server As String, Port As Integer, Secret As String, Retries As Integer, Timeout As Integer, UserName As String, Passcode As String) As String
        ' The authenticator is the 16-byte random Request Authenticator, and id is the one-byte
        ' packet Identifier. Both stay fixed across retries, so a retransmission is the identical
        ' packet.
        Dim key = Encoding.UTF8.GetBytes(Secret), user = Encoding.UTF8.GetBytes(UserName), authenticator(15) As Byte, id(0) As Byte
        RandomNumberGenerator.Create().GetBytes(authenticator) : RandomNumberGenerator.Create().GetBytes(id)
        ' User-Password: the passcode padded to 16-byte blocks, each XORed with MD5(secret + previous block)
        Dim hidden(Math.Max(16, (Encoding.UTF8.GetByteCount(Passcode) + 15) \ 16 * 16) - 1) As Byte
        ' Bytes past the passcode stay 0, which is the zero padding the RFC requires.
        Encoding.UTF8.GetBytes(Passcode).CopyTo(hidden, 0)
        Dim previous = authenticator
        ' A 6-byte passcode gives one 16-byte block; a 20-byte one gives (20+15)\16*16 = 32 bytes,
        ' two blocks.
        For block = 0 To hidden.Length - 1 Step 16
            Dim mask = MD5.Create().ComputeHash(key.Concat(previous).ToArray())
            For i = 0 To 15 : hidden(block + i) = hidden(block + i) Xor mask(i) : Next
            ' The chain uses the block after XOR, the ciphertext, as the RFC specifies; using the
            ' plaintext would make the server decode a different passcode.
            previous = hidden.Skip(block).Take(16).ToArray()
        Next
        ' Attribute 1 is User-Name and attribute 2 is User-Password, each as type, length
        ' (value+2), value. CByte throws OverflowException when a length passes 255.
        Dim attributes = New Byte() {1, CByte(user.Length + 2)}.Concat(user).Concat(New Byte() {2, CByte(hidden.Length + 2)}).Concat(hidden).ToArray()
        ' Code 1 is Access-Request, and the length is big-endian, 20 header bytes plus the
        ' attributes. A 4-byte user name with a 6-byte passcode gives 6+18 = 24 attribute bytes,
        ' so the length is 44, sent as 0 and 44.
        Dim packet = New Byte() {1, id(0), CByte((20 + attributes.Length) >> 8), CByte((20 + attributes.Length) And 255)}.Concat(authenticator).Concat(attributes).ToArray()

        Using udp As New UdpClient()
            ' Timeout is in seconds and ReceiveTimeout in milliseconds; the floor of 1 s matters
            ' because a ReceiveTimeout of 0 means wait forever.
            udp.Client.ReceiveTimeout = Math.Max(1, Timeout) * 1000
            ' Connect sets the default destination, so Send needs no endpoint.
            udp.Connect(Server, Port)
            ' The packet is sent Retries+1 times: 2 retries gives 3 sends, and a negative value
            ' still sends once.
            For attempt = 0 To Math.Max(0, Retries)
                udp.Send(packet, packet.Length)
                Dim from As IPEndPoint = Nothing, answer As Byte()
                Try
                    ' Receive blocks until a datagram arrives; a timeout throws SocketException,
                    ' and the loop resends.
                    answer = udp.Receive(from)
                Catch ex As SocketException
                    Continue For
                End Try
                ' Only an answer signed with the shared secret counts (Response Authenticator)
                If answer.Length < 20 OrElse answer(1) <> id(0) OrElse Not MD5.Create().ComputeHash(answer.Take(4).Concat(authenticator).Concat(answer.Skip(20)).Concat(key).ToArray()).SequenceEqual(answer.Skip(4).Take(16)) Then Continue For
                Dim message As String = ""
                Dim i As Integer = 20
                ' Walks the type-length-value attributes from offset 20, stopping when no length
                ' byte is left or a length is below 2, since such a length would never advance i.
                While i + 1 < answer.Length AndAlso answer(i + 1) >= 2
                    ' Type 18 is Reply-Message, and the texts of several of them are joined.
                    If answer(i) = 18 Then message &= Encoding.UTF8.GetString(answer, i + 2, answer(i + 1) - 2)
                    i += answer(i + 1)
                End While
                ' 2 is Access-Accept, giving "0". 11 is Access-Challenge, giving "5" when the
                ' reply mentions PIN in any case and "2" otherwise. Access-Reject and any other
                ' code give "1".
                Select Case answer(0)
                    Case 2 : Return "0"
                    Case 11 : Return If(message.ToUpper().Contains("PIN"), "5", "2")
                    Case Else : Return "1"
                End Select
            Next
        End Using

        ' Reached only when every attempt timed out or was rejected as unsigned.
        Return "-1"
    End Function

End Class
