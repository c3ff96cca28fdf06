Imports System.Web.Services.Protocols
Imports ManagerStandIn

''' <summary>
''' No class fixture is used. Each test builds its own Manager, configures it before Start, and
''' Using disposes it.
''' </summary>
Public Class ProgramStartTests

    <Fact>
    Public Sub DoUnifiedLoginRunsTheCoreAndSoftwareDeliveryRounds()
        Using manager As New Manager()
            ' Start(0) puts the manager on a free port, which Url then reports.
            manager.Start(0)
            Dim client As New DSMWebServiceAPIService(manager.Url)
            Dim sessionId As String = Module1.DoUnifiedLogin(client, "manager", True, False, False)
            ' The session must have passed exactly two rounds in this order: core first, then
            ' software delivery.
            Assert.Equal(New List(Of CompRequiresAuthentication) From {CompRequiresAuthentication.COREQUIRESAUTHENTICATION, CompRequiresAuthentication.SDREQUIRESAUTHENTICATION}, manager.AuthenticatedComponents(sessionId))

            ' Creating and reading a group with this session shows it works for the software
            ' delivery calls.
            Dim id As String = client.CreateSoftwarePackageProcedureGroup(sessionId, New CreateSoftwarePackageProcedureGroupProperties With {.nameSupplied = True, .name = "_mytest"})
            Assert.Equal("_mytest", client.GetSoftwarePackageProcedureGroup(sessionId, id, New SoftwarePackageProcedureGroupPropertiesRequired With {.nameRequired = True}).name)
        End Using
    End Sub

    <Fact>
    Public Sub DoUnifiedLoginSkipsAComponentThatIsNotInstalled()
        Using manager As New Manager()
            ' With InstalledComponents emptied before Start, only the core round is expected.
            manager.InstalledComponents.Clear()
            manager.Start(0)
            Dim sessionId As String = Module1.DoUnifiedLogin(New DSMWebServiceAPIService(manager.Url), "manager", True, False, False)
            Assert.Equal(New List(Of CompRequiresAuthentication) From {CompRequiresAuthentication.COREQUIRESAUTHENTICATION}, manager.AuthenticatedComponents(sessionId))
        End Using
    End Sub

    <Fact>
    Public Sub DoUnifiedLoginLogsOutThePartSessionWhenALaterRoundFails()
        Using manager As New Manager()
            ' The software delivery round is refused, and the fault text must carry "token
            ' refused".
            manager.RefusedComponents.Add(CompRequiresAuthentication.SDREQUIRESAUTHENTICATION)
            manager.Start(0)
            Dim ex = Assert.Throws(Of SoapException)(Sub() Module1.DoUnifiedLogin(New DSMWebServiceAPIService(manager.Url), "manager", True, False, False))
            Assert.Contains("token refused", ex.Message)
            ' A count of 0 shows the session opened by the core round was logged out after the
            ' later failure.
            Assert.Equal(0, manager.OpenSessionCount)
        End Using
    End Sub

    <Fact>
    Public Sub DoUnifiedLoginFailsAndLogsOutWhenTheManagerDoesNotAuthorizeARound()
        Using manager As New Manager()
            ' An unauthorized round must surface as AuthenticationException rather than a SOAP
            ' fault, and still leave no session open.
            manager.UnauthorizedComponents.Add(CompRequiresAuthentication.SDREQUIRESAUTHENTICATION)
            manager.Start(0)
            Assert.Throws(Of Security.Authentication.AuthenticationException)(Sub() Module1.DoUnifiedLogin(New DSMWebServiceAPIService(manager.Url), "manager", True, False, False))
            Assert.Equal(0, manager.OpenSessionCount)
        End Using
    End Sub

End Class
