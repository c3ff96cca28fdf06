' Test helper: the manager stand-in (stubs/Manager), a stand-in for the management server's SOAP
' web service and not part of the program, started for a test class on a free port.
Public Class ManagerFixture
    Implements IDisposable

    Public ReadOnly Manager As New ManagerStandIn.Manager()

    Public Sub New()
        Manager.Start(0)
    End Sub

    Public Function NewClient() As DSMWebServiceAPIService
        Return New DSMWebServiceAPIService(Manager.Url)
    End Function

    Public Function Login(ByVal client As DSMWebServiceAPIService) As String
        Return client.Login4("tester", "password", "manager", Nothing)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Manager.Dispose()
    End Sub

End Class
