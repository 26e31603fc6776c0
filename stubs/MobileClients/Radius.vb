' Stand-in for Ais.Net.Radius, a client library the mobile site's logins call (not served here).
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text

' The members of Ais.Net.Radius (not served here) that the RADIUS login calls: a PAP Access-Request
' (RFC 2865) over UDP, answered by Access-Accept or Access-Reject.
Namespace Global.Ais.Net.Radius
    Public Enum PacketType As Byte
        AccessRequest = 1
        AccessAccept = 2
        AccessReject = 3
        AccessChallenge = 11
    End Enum

    Namespace Attributes
        Public Enum ServiceType
        Login = 1
        FramedUser = 2
        End Enum
    End Namespace

    Public Class Packet
        Public Property PacketType As PacketType
        Public Property Identifier As Byte
    End Class

    Public Class Response
        Public Property Packet As Packet
    End Class

    Public Class AccessRequest
        Friend ReadOnly Identifier As Byte
        Friend ReadOnly Authenticator(15) As Byte
        Friend ReadOnly Data As Byte()

        Public Sub New(nasIPAddress As String, serviceType As Attributes.ServiceType, userName As String, password As String, client As Client)
            Dim random = RandomNumberGenerator.Create()
            Dim id(0) As Byte
            random.GetBytes(id) : random.GetBytes(Authenticator)
            Identifier = id(0)
            Dim attrs As New List(Of Byte)
            AddAttribute(attrs, 1, Encoding.UTF8.GetBytes(userName))
            AddAttribute(attrs, 2, HidePassword(Encoding.UTF8.GetBytes(password), client.Secret))
            AddAttribute(attrs, 4, IPAddress.Parse(nasIPAddress).GetAddressBytes())
            AddAttribute(attrs, 6, BitConverter.GetBytes(IPAddress.HostToNetworkOrder(CInt(serviceType))))
            Dim length = 20 + attrs.Count
            Data = New Byte() {PacketType.AccessRequest, Identifier, CByte(length >> 8), CByte(length And 255)}.Concat(Authenticator).Concat(attrs).ToArray()
        End Sub

        Private Shared Sub AddAttribute(attrs As List(Of Byte), type As Byte, value As Byte())
            attrs.Add(type) : attrs.Add(CByte(value.Length + 2)) : attrs.AddRange(value)
        End Sub

        ' User-Password: the password padded to 16-byte blocks, each XORed with MD5(secret + previous block).
        Private Function HidePassword(password As Byte(), secret As Byte()) As Byte()
            Dim padded(Math.Max(16, (password.Length + 15) \ 16 * 16) - 1) As Byte
            password.CopyTo(padded, 0)
            Dim previous = Authenticator
            Using md5 = System.Security.Cryptography.MD5.Create()
                For block = 0 To padded.Length - 1 Step 16
                    Dim mask = md5.ComputeHash(secret.Concat(previous).ToArray())
                    For i = 0 To 15
                        padded(block + i) = padded(block + i) Xor mask(i)
                    Next
                    previous = padded.Skip(block).Take(16).ToArray()
                Next
            End Using
            Return padded
        End Function
    End Class

    Public Class Client
        Private ReadOnly server As String, port As Integer
        Friend ReadOnly Secret As Byte()
        Public Property SendTimeout As Integer = 5000
        Public Property ReceiveTimeout As Integer = 5000
        Public Property Ttl As Short = 64

        Public Sub New(server As String, port As Integer, secret As String)
            Me.server = server : Me.port = port : Me.Secret = Encoding.UTF8.GetBytes(secret)
        End Sub

        ''' <summary>Sends the request (again up to retries times on time-out) and checks the answer's Response Authenticator.</summary>
        Public Function Send(request As AccessRequest, waitForResponse As Boolean, retries As Integer) As Response
            Using udp As New UdpClient()
                udp.Client.SendTimeout = SendTimeout
                udp.Client.ReceiveTimeout = ReceiveTimeout
                udp.Ttl = Ttl
                udp.Connect(server, port)
                For attempt = 0 To Math.Max(0, retries)
                    udp.Send(request.Data, request.Data.Length)
                    If Not waitForResponse Then Return Nothing
                    Dim from As IPEndPoint = Nothing
                    Dim answer As Byte()
                    Try
                        answer = udp.Receive(from)
                    Catch ex As SocketException When ex.SocketErrorCode = SocketError.TimedOut
                        Continue For
                    End Try
                    If answer.Length < 20 OrElse answer(1) <> request.Identifier Then Continue For
                    Dim expected As Byte()
                    Using md5 = System.Security.Cryptography.MD5.Create()
                        expected = md5.ComputeHash(answer.Take(4).Concat(request.Authenticator).Concat(answer.Skip(20)).Concat(Secret).ToArray())
                    End Using
                    If Not expected.SequenceEqual(answer.Skip(4).Take(16)) Then Continue For
                    Return New Response With {.Packet = New Packet With {.PacketType = CType(answer(0), PacketType), .Identifier = answer(1)}}
                Next
            End Using
            Throw New TimeoutException("No answer from the RADIUS server " & server & ":" & port)
        End Function
    End Class
End Namespace
