Imports System.Threading

Public Class PoliciesAndJobContainersTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly fixture As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Me.fixture = fixture
    End Sub

    ' Policies made with CreateSoftwarePolicy2 come back through the version 2 list and get.
    <Fact>
    Public Sub CreatedPoliciesComeBackThroughListAndGet()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim ids As New List(Of String)
        ' Two policies are made, named "policy first" and "policy second", each with its word as
        ' the comment.
        For Each comment As String In {"first", "second"}
            Dim props As New CreateSoftwarePolicyProperties2()
            props.policyName = "policy " & comment
            props.comment = comment
            ' commentSupplied marks the comment as sent.
            props.commentSupplied = True
            ' Each new policy id is kept in creation order, so ids(1) is the "second" policy.
            ids.Add(client.CreateSoftwarePolicy2(sessionId, "unit group", props))
        Next

        Dim handle As Long?, handleSpecified As Boolean, total As Long?, totalSpecified As Boolean
        client.OpenSoftwarePolicyList2(sessionId, Nothing, New SoftwarePolicyPropertiesRequired2(), handle, handleSpecified, total, totalSpecified)
        ' Asking for total.Value entries reads the whole list in one page.
        Dim listed As SoftwarePolicyProperties2() = client.GetSoftwarePolicies2(sessionId, handle.Value, total.Value)
        client.CloseSoftwarePolicyList2(sessionId, handle.Value)
        ' Assert.Subset checks that both new ids are among the listed ones. Extra policies made by
        ' the other test in this class on the shared manager are allowed.
        Assert.Subset(New HashSet(Of String)(listed.Select(Function(p) p.softwarePolicyId)), New HashSet(Of String)(ids))

        ' The policy is fetched by id, then its comment is checked.
        Dim policy As SoftwarePolicyProperties2 = client.GetSoftwarePolicy2(sessionId, ids(1), New SoftwarePolicyPropertiesRequired2())
        Assert.Equal(ids(1), policy.softwarePolicyId)
        Assert.Equal("second", policy.comment)
    End Sub

    ' The unit job page arrives through GetSoftwareJobUnitSoftwareJobs2Completed; the parent
    ' container list triple is answered; a container's priority is set.
    <Fact>
    Public Sub UnitJobsArriveAsyncAndParentContainerCallsAnswer()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)

        Dim handle As Long?, handleSpecified As Boolean, total As Long?, totalSpecified As Boolean
        ' handle and total are filled by reference and then read by the async page request.
        client.OpenSoftwareJobUnitSoftwareJobList(sessionId, "job", New UnitSoftwareJobPropertiesRequired(), handle, handleSpecified, total, totalSpecified)
        Dim completed As GetSoftwareJobUnitSoftwareJobs2CompletedEventArgs = Nothing
        Dim done As New ManualResetEvent(False)
        ' The handler is attached before the Async call so the Completed event cannot be missed.
        AddHandler client.GetSoftwareJobUnitSoftwareJobs2Completed, Sub(sender, e)
                                                                        completed = e
                                                                        done.Set()
                                                                    End Sub
        ' "page" is the user state. It comes back unchanged in completed.UserState, which lets a
        ' handler tell calls apart.
        client.GetSoftwareJobUnitSoftwareJobs2Async(sessionId, handle.Value, 10, "page")
        Assert.True(done.WaitOne(10000))
        Assert.Null(completed.Error)
        Assert.Equal("page", completed.UserState)
        ' Assert.Empty rejects Nothing, so a missing result is swapped for an empty array first.
        Assert.Empty(If(completed.Result, New UnitSoftwareJobProperties2() {}))

        ' The same handle and total variables are reused for the parent container list.
        client.OpenParentSoftwareJobContainerList2(sessionId, "container", New SoftwareJobContainerPropertiesRequired2(), handle, handleSpecified, total, totalSpecified)
        Assert.True(handleSpecified)
        ' The same Nothing-to-empty swap lets an empty reply pass either way.
        Assert.Empty(If(client.GetParentSoftwareJobContainers2(sessionId, handle.Value, 10), New SoftwareJobContainerProperties2() {}))
        client.CloseParentSoftwareJobContainerList2(sessionId, handle.Value)

        Dim containerId As String = client.CreateSoftwareJobContainer(sessionId, New CreateSoftwareJobContainerProperties With {.name = "container", .nameSupplied = True})
        ' Setting the priority is checked only by not faulting.
        client.SetSoftwareJobContainerPriority(sessionId, containerId, 3)
    End Sub

End Class
