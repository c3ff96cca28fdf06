Imports System.ComponentModel
Imports System.Threading.Tasks
Imports System.Web.Services.Protocols

Public Class SecurityAreasTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly fixture As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Me.fixture = fixture
    End Sub

    ' Areas made with CreateSecurityArea come back through the list and by id and name,
    ' SetSecurityArea changes one, and DeleteSecurityAreasAsync removes one.
    <Fact>
    Public Async Function SecurityAreasListGetSetAndDeleteAsync() As Task
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        ' The list assertions below expect a total of exactly 2, so these two must be the only
        ' areas the manager holds when the list is opened.
        Dim firstId As String = client.CreateSecurityArea(sessionId, New CreateSecurityAreaProperties With {.securityAreaName = "first area", .securityAreaDescription = "one"})
        Dim secondId As String = client.CreateSecurityArea(sessionId, New CreateSecurityAreaProperties With {.securityAreaName = "second area", .securityAreaDescription = "two"})
        ' Asking for name and description makes the list, GetSecurityArea and
        ' GetSecurityAreaByName all return both fields filled, which the description checks rely
        ' on.
        Dim required As New SecurityAreaPropertiesRequired With {.securityAreaNameRequired = True, .securityAreaDescriptionRequired = True}

        ' The list handle and total come back through ByRef nullable outputs; handle.Value throws
        ' if the call left the handle empty.
        Dim handle As Long?, handleSpecified As Boolean, total As Long?, totalSpecified As Boolean
        client.OpenSecurityAreaList(sessionId, required, handle, handleSpecified, total, totalSpecified)
        ' One fetch of up to 10 rows is enough to read both areas.
        Dim listed As SecurityAreaProperties() = client.GetSecurityAreas(sessionId, handle.Value, 10)
        ' Closing the list before asserting releases the handle even when an assertion then fails.
        client.CloseSecurityAreaList(sessionId, handle.Value)
        Assert.Equal(2L, total)
        ' Sorting the names makes the check independent of the order the server returns rows in.
        Assert.Equal({"first area", "second area"}, listed.Select(Function(a) a.securityAreaName).OrderBy(Function(n) n))

        Assert.Equal("one", client.GetSecurityArea(sessionId, firstId, required).securityAreaDescription)
        Assert.Equal("two", client.GetSecurityAreaByName(sessionId, "second area", required).securityAreaDescription)
        ' The Supplied flag marks the description as sent, so only that field is meant to change.
        client.SetSecurityArea(sessionId, firstId, New SetSecurityAreaProperties With {.securityAreaDescription = "changed", .securityAreaDescriptionSupplied = True})
        Assert.Equal("changed", client.GetSecurityArea(sessionId, firstId, required).securityAreaDescription)

        Dim deleted As New TaskCompletionSource(Of AsyncCompletedEventArgs)()
        ' Attach the handler before starting the call so a fast completion cannot fire before
        ' anyone is listening; the TaskCompletionSource turns the event-based result into an
        ' awaitable task.
        AddHandler client.DeleteSecurityAreasCompleted, Sub(sender, e) deleted.SetResult(e)
        client.DeleteSecurityAreasAsync(sessionId, New String() {secondId})
        ' The 10-second delay bounds the wait: if the event never fires, the delay task wins
        ' WhenAny and Assert.Same fails instead of hanging.
        Assert.Same(deleted.Task, Await Task.WhenAny(deleted.Task, Task.Delay(10000)))
        ' Error carries any exception from the asynchronous call; Nothing means the delete
        ' succeeded.
        Assert.Null(deleted.Task.Result.Error)
        ' Looking up the deleted id must now fail with a SOAP fault.
        Assert.Throws(Of SoapException)(Sub() client.GetSecurityArea(sessionId, secondId, required))
        client.Logout(sessionId)
    End Function

End Class
