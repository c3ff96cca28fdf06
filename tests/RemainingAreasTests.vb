Imports System.Web.Services.Protocols

Public Class RemainingAreasTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly Host As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Host = fixture
    End Sub

    <Fact>
    Public Sub AlertsAreUpdatedAndDeleted()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        ' The update gets an empty id list and is checked only by not faulting.
        client.UpdateAlerts(sessionId, {}, New UpdateAlertsProperties With {.updateState = True, .alertState = ALERTSTATE.Cleared})
        ' The delete of cleared alerts is likewise checked only by not faulting.
        client.DeleteAllAlerts(sessionId, ALERTSTATE.Cleared, True)
        ' Deleting an id that was never made must fault with exactly the message "unknown id".
        Dim fault = Assert.Throws(Of SoapException)(Sub() client.DeleteAlerts(sessionId, {"no such alert"}))
        Assert.Equal("unknown id", fault.Message)
    End Sub

    <Fact>
    Public Sub DistributionContainersAreListedAndDomainGroupsRead()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        ' Only this test in this class creates distribution containers, and the fixture belongs to
        ' this class alone, so exactly these two exist.
        Dim first = client.CreateDistributionContainer(sessionId, New CreateDistributionContainerProperties With {.name = "first"})
        Dim second = client.CreateDistributionContainer(sessionId, New CreateDistributionContainerProperties With {.name = "second"})

        Dim handle, total As Long?
        Dim handleSpecified, totalSpecified As Boolean
        client.OpenDistributionContainerList(sessionId, Nothing, handle, handleSpecified, total, totalSpecified)
        ' The handle is closed right after the read, before any assertion can fail.
        Dim listed = client.GetDistributionContainers(sessionId, handle.Value, 0, 10)
        client.CloseDistributionContainerList(sessionId, handle.Value)
        ' total is a Long?, so 2L is compared with its value.
        Assert.Equal(2L, total)
        ' Both id lists are sorted, so the listing order does not matter.
        Assert.Equal({first, second}.OrderBy(Function(id) id), listed.Select(Function(c) c.distributionContainerId).OrderBy(Function(id) id))

        Dim group = client.CreateDomainGroup(sessionId, Nothing, New CreateDomainGroupProperties With {.groupLabel = "domains"})
        ' The new domain group's label is read back by its returned id.
        Assert.Equal("domains", client.GetDomainGroup(sessionId, group, Nothing).groupLabel)
    End Sub

    <Fact>
    Public Sub ProceduresAndTheirDependencyAreCreatedAndRead()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        Dim install = client.CreateSoftwarePackageProcedure(sessionId, New CreateSoftwarePackageProcedureProperties With {.softwarePackageProcedureName = "install", .softwarePackageProcedureTask = SoftwarePackageProcedureTask.INSTALL})
        Dim uninstall = client.CreateSoftwarePackageProcedure(sessionId, New CreateSoftwarePackageProcedureProperties With {.softwarePackageProcedureName = "uninstall", .softwarePackageProcedureTask = SoftwarePackageProcedureTask.UNINSTALL})
        ' The first procedure is read back by id and its name is checked.
        Assert.Equal("install", client.GetSoftwarePackageProcedure(sessionId, install, Nothing).softwarePackageProcedureName)
        ' The second one keeps its UNINSTALL task.
        Assert.Equal(SoftwarePackageProcedureTask.UNINSTALL, client.GetSoftwarePackageProcedure(sessionId, uninstall, Nothing).softwarePackageProcedureTask)

        ' The dependency joins the two procedures just made and gets its own id.
        Dim dependency = client.CreateSoftwarePackageProcedureDependency(sessionId, New CreateSoftwarePackageProcedureDependencyProperties With {.softwarePackageProcedureId = uninstall, .dependantSoftwarePackageProcedureId = install})
        client.DeleteSoftwarePackageProcedureDependency(sessionId, {dependency})
        ' Deleting the same dependency again must fault, showing the first delete removed it.
        Assert.Throws(Of SoapException)(Sub() client.DeleteSoftwarePackageProcedureDependency(sessionId, {dependency}))
    End Sub

End Class
