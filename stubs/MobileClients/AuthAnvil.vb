' Stand-in for AuthAnvil's token validation service reference, a client library the mobile site's logins call (not served here).
Imports System.ServiceModel
Imports System.ServiceModel.Channels

' The AuthAnvil token validation web service (a SOAP 1.1 service reference): Authenticate asks it
' whether a passcode is the current one of the user's token.
Namespace AuthAnvil
    <ServiceContract(Namespace:="http://tempuri.org/", ConfigurationName:="AuthAnvil.TokenValidatorSoap")>
    Public Interface TokenValidatorSoap
        <OperationContract(Action:="http://tempuri.org/Authenticate", ReplyAction:="*")>
        Function Authenticate(username As String, passcode As String, tokenType As String, siteId As Integer) As Boolean
    End Interface

    Public Class TokenValidatorSoapClient
        Inherits ClientBase(Of TokenValidatorSoap)
        Implements TokenValidatorSoap

        Public Sub New(binding As Binding, remoteAddress As EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        Public Function Authenticate(username As String, passcode As String, tokenType As String, siteId As Integer) As Boolean Implements TokenValidatorSoap.Authenticate
            Return Channel.Authenticate(username, passcode, tokenType, siteId)
        End Function
    End Class
End Namespace
