Imports System.Net
Imports System.Net.Sockets

Public Class BuildTests

    ' A port on this machine that nothing listens on.
    Friend Shared Function ClosedPortUrl() As String
        ' Port 0 lets the operating system choose a free port. Stopping the listener leaves that
        ' port with nothing listening, so a connection to it is refused.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return "http://127.0.0.1:" & port & "/UDSM_R11_WebService/mod_gsoap.dll"
    End Function

    <Fact>
    Public Sub DoUnifiedLoginMakesNoCallForBlankManagerOrNoComponent()
        Dim client As New DSMWebServiceAPIService(ClosedPortUrl())
        ' The client points at a closed port, where any SOAP call would throw WebException.
        ' Getting Nothing back for a blank manager name, or with every flag False, shows no call
        ' was made.
        Assert.Null(Module1.DoUnifiedLogin(client, "  ", True, False, False))
        Assert.Null(Module1.DoUnifiedLogin(client, "manager", False, False, False))
    End Sub

    <Fact>
    Public Sub CallToClosedPortFailsWithWebException()
        Dim client As New DSMWebServiceAPIService(ClosedPortUrl())
        ' A refused connection surfaces as WebException, not as a SOAP fault.
        Assert.Throws(Of WebException)(Sub() client.Login4("user", "password", "manager", Nothing))
    End Sub

End Class
