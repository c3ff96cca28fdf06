Imports System.Web.Services.Protocols

Public Class SessionAndProcedureGroupTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly Host As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Host = fixture
    End Sub

    <Fact>
    Public Sub Login4OpensASessionThatLogoutEnds()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        Assert.NotNull(client.GetManagerProperties(sessionId))
        client.Logout(sessionId)
        Assert.Throws(Of SoapException)(Sub() client.GetManagerProperties(sessionId))
    End Sub

    <Fact>
    Public Sub ProcedureGroupsAreCreatedListedChangedAndDeleted()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        Dim first = client.CreateSoftwarePackageProcedureGroup(sessionId, New CreateSoftwarePackageProcedureGroupProperties With {.name = "first", .nameSupplied = True})
        Dim second = client.CreateSoftwarePackageProcedureGroup(sessionId, New CreateSoftwarePackageProcedureGroupProperties With {.name = "second", .nameSupplied = True})
        Assert.Equal("first", client.GetSoftwarePackageProcedureGroup(sessionId, first, Nothing).name)

        Dim handle, total As Long?
        Dim handleSpecified, totalSpecified As Boolean
        client.OpenSoftwarePackageProcedureGroupList(sessionId, Nothing, Nothing, handle, handleSpecified, total, totalSpecified)
        Dim listed = client.GetSoftwarePackageProcedureGroups(sessionId, handle.Value, 10)
        client.CloseSoftwarePackageProcedureGroupList(sessionId, handle.Value)
        Assert.Equal(2L, total)
        Assert.Equal({first, second}.OrderBy(Function(id) id), listed.Select(Function(g) g.softwarePackageProcedureGroupId).OrderBy(Function(id) id))

        client.SetSoftwarePackageProcedureGroup(sessionId, New SetSoftwarePackageProcedureGroupProperties With {.softwarePackageProcedureGroupId = first, .name = "renamed", .nameSupplied = True})
        Assert.Equal("renamed", client.GetSoftwarePackageProcedureGroup(sessionId, first, Nothing).name)

        client.DeleteSoftwarePackageProcedureGroups(sessionId, {second})
        Assert.Throws(Of SoapException)(Sub() client.GetSoftwarePackageProcedureGroup(sessionId, second, Nothing))
        client.Logout(sessionId)
    End Sub

End Class
