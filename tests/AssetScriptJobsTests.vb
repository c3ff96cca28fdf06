Imports System.Web.Services.Protocols

Public Class AssetScriptJobsTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly fixture As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Opens a list that asks only for job names, reads total.Value entries in one call so the
    ''' whole list comes back, then closes the handle. Sorting by jobName gives callers a fixed
    ''' order, e.g. "report" at 0 and "scan" at 1. Handle.Value throws if the open call gave no
    ''' handle.
    ''' </summary>
    Private Shared Function Listed(ByVal client As DSMWebServiceAPIService, ByVal sessionId As String) As GetAssetScriptJobsProperties()
        Dim handle, total As Long?
        Dim handleSpecified, totalSpecified As Boolean
        client.OpenAssetScriptJobList(sessionId, New AssetScriptJobPropertiesRequired With {.assetJobNameRequired = True}, handle, handleSpecified, total, totalSpecified)
        Dim jobs As GetAssetScriptJobsProperties() = client.GetAssetScriptJobs(sessionId, handle.Value, total.Value)
        client.CloseAssetScriptJobList(sessionId, handle.Value)
        Return jobs.OrderBy(Function(j) j.jobName).ToArray()
    End Function

    ' Two jobs come back, with their uids, through the list and by uid, Set changes one, and they link to
    ' units and unit groups; a deleted one is gone.
    <Fact>
    Public Sub ScriptJobsAreListedReadChangedAndLinked()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim id, domainId As Long?
        Dim idSpecified, domainIdSpecified As Boolean
        ' id and domainId are out values of each create and are overwritten by the next call. The
        ' returned string is the job's uid. Only scan sets bJobScriptSupplied with a script.
        Dim scan As String = client.CreateAssetScriptJob(sessionId, New AssetScriptJobProperties With {.jobName = "scan", .jobScript = "scan.dms", .bJobScriptSupplied = True}, id, idSpecified, domainId, domainIdSpecified)
        Dim report As String = client.CreateAssetScriptJob(sessionId, New AssetScriptJobProperties With {.jobName = "report"}, id, idSpecified, domainId, domainIdSpecified)
        Dim jobs As GetAssetScriptJobsProperties() = Listed(client, sessionId)
        Assert.Equal({"report", "scan"}, jobs.Select(Function(j) j.jobName))
        ' The uids line up with the names because Listed sorts by name.
        Assert.Equal({report, scan}, jobs.Select(Function(j) j.assetJobUid))

        Dim props As AssetScriptJobProperties = Nothing
        client.GetAssetScriptJob(sessionId, scan, id, idSpecified, domainId, domainIdSpecified, props)
        Assert.Equal("scan.dms", props.jobScript)

        ' The Set call sends no script and no bJobScriptSupplied. The assertion below expects the
        ' stored script "scan.dms" to survive.
        client.SetAssetScriptJob(sessionId, scan, New AssetScriptJobProperties With {.jobName = "scan", .jobDescription = "weekly", .bJobDescriptionSupplied = True})
        ' Index 1 is "scan" in the name-sorted list.
        Dim changed As GetAssetScriptJobsProperties = Listed(client, sessionId)(1)
        Assert.Equal({"weekly", "scan.dms"}, {changed.jobDescription, changed.jobScript})

        ' Both link calls are checked only by not faulting.
        client.LinkAssetJobsToUnitGroup(sessionId, "group-1", {scan, report})
        client.LinkAssetJobsToUnit(sessionId, UnitObjectType.WSUNITDISCOVEREDCOMPUTER, "computer-1", {report})

        client.DeleteAssetJobs(sessionId, {scan})
        ' After DeleteAssetJobs, reading the deleted uid must fail with a SOAP fault.
        Assert.Throws(Of SoapException)(Sub() client.GetAssetScriptJob(sessionId, scan, id, idSpecified, domainId, domainIdSpecified, props))
    End Sub

End Class
