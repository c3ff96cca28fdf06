Imports System.Web.Services.Protocols

Public Class AssetScriptJobsTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly fixture As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Me.fixture = fixture
    End Sub

    ' J4: two jobs come back through the list and by uid; Set changes one; Delete removes it.
    <Fact>
    Public Sub ScriptJobsAreListedReadChangedAndDeleted()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim id, domainId As Long?
        Dim idSpecified, domainIdSpecified As Boolean
        Dim scan As String = client.CreateAssetScriptJob(sessionId, New AssetScriptJobProperties With {.jobName = "scan", .jobScript = "scan.dms", .bJobScriptSupplied = True}, id, idSpecified, domainId, domainIdSpecified)
        Dim report As String = client.CreateAssetScriptJob(sessionId, New AssetScriptJobProperties With {.jobName = "report"}, id, idSpecified, domainId, domainIdSpecified)

        Dim handle, total As Long?
        Dim handleSpecified, totalSpecified As Boolean
        client.OpenAssetScriptJobList(sessionId, New AssetScriptJobPropertiesRequired With {.assetJobNameRequired = True}, handle, handleSpecified, total, totalSpecified)
        Dim listed As GetAssetScriptJobsProperties() = client.GetAssetScriptJobs(sessionId, handle.Value, total.Value)
        client.CloseAssetScriptJobList(sessionId, handle.Value)
        Assert.Equal({"report", "scan"}, listed.Select(Function(j) j.jobName).OrderBy(Function(n) n))

        Dim props As AssetScriptJobProperties = Nothing
        client.GetAssetScriptJob(sessionId, scan, id, idSpecified, domainId, domainIdSpecified, props)
        Assert.Equal("scan.dms", props.jobScript)

        client.SetAssetScriptJob(sessionId, scan, New AssetScriptJobProperties With {.jobName = "scan", .jobDescription = "weekly", .bJobDescriptionSupplied = True})
        client.GetAssetScriptJob(sessionId, scan, id, idSpecified, domainId, domainIdSpecified, props)
        Assert.Equal("weekly", props.jobDescription)

        client.LinkAssetJobsToUnitGroup(sessionId, "group-1", {report})
        client.LinkAssetJobsToUnit(sessionId, UnitObjectType.WSUNITDISCOVEREDCOMPUTER, "computer-1", {report})

        client.DeleteAssetJobs(sessionId, {scan})
        Assert.Throws(Of SoapException)(Sub() client.GetAssetScriptJob(sessionId, scan, id, idSpecified, domainId, domainIdSpecified, props))
    End Sub

End Class
