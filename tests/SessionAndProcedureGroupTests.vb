Imports System.Net
Imports System.Threading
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
        ' With a live session the manager answers, so the same id's later rejection can only come
        ' from Logout.
        Assert.NotNull(client.GetManagerProperties(sessionId))
        client.Logout(sessionId)
        Assert.Throws(Of SoapException)(Sub() client.GetManagerProperties(sessionId))
    End Sub

    ' A manager that answers managerDateTime nil: each call style gives Nothing, not a date.
    <Fact>
    Public Sub GetManagerDateTimeReadsANilTimeAsNothing()
        ' The client is pointed at a local HttpListener on this URL instead of the fixture's
        ' manager, so the test controls the exact SOAP reply.
        Dim url = BuildTests.ClosedPortUrl()
        Dim listener As New HttpListener()
        listener.Prefixes.Add(url.Substring(0, url.IndexOf("/", 7) + 1))
        listener.Start()
        ' The reply marks managerDateTime with xsi:nil="true" inside the service's response
        ' namespace, so the proxy deserializes a present but nil element rather than a missing
        ' one.
        Dim answer = Text.Encoding.UTF8.GetBytes("<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance""><soap:Body>" &
            "<GetManagerDateTimeResponse xmlns=""urn://www.ca.com/Unicenter/DSM/r11""><managerDateTime xsi:nil=""true"" /></GetManagerDateTimeResponse></soap:Body></soap:Envelope>")
        ' The server thread answers exactly three requests, one for each call style below;
        ' GetContext blocks until each request arrives, and IsBackground keeps a never-arriving
        ' request from holding the process open.
        Dim server As New Thread(Sub()
                                     For i = 1 To 3
                                         Dim context = listener.GetContext()
                                         context.Response.ContentType = "text/xml; charset=utf-8"
                                         context.Response.OutputStream.Write(answer, 0, answer.Length)
                                         context.Response.Close()
                                     Next
                                 End Sub) With {.IsBackground = True}
        server.Start()
        Try
            Dim client As New DSMWebServiceAPIService(url)
            ' Synchronous call style.
            Assert.Null(client.GetManagerDateTime("session"))
            ' Begin/End pair style, with no callback or state.
            Assert.Null(client.EndGetManagerDateTime(client.BeginGetManagerDateTime("session", Nothing, Nothing)))
            Dim completed As GetManagerDateTimeCompletedEventArgs = Nothing
            Dim done As New ManualResetEvent(False)
            ' The handler stores the event arguments and signals the wait handle, because the
            ' event fires on another thread after GetManagerDateTimeAsync returns.
            AddHandler client.GetManagerDateTimeCompleted, Sub(sender, e)
                                                               completed = e
                                                               done.Set()
                                                           End Sub
            client.GetManagerDateTimeAsync("session")
            ' WaitOne returns False after 10 seconds without completion, failing the test instead
            ' of hanging.
            Assert.True(done.WaitOne(10000))
            Assert.Null(completed.Result)
        Finally
            ' Closing the listener in Finally frees the port even when an assertion fails.
            listener.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ProcedureGroupsAreCreatedListedChangedAndDeleted()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        ' nameSupplied must be True for the name to be sent with the new group.
        Dim first = client.CreateSoftwarePackageProcedureGroup(sessionId, New CreateSoftwarePackageProcedureGroupProperties With {.name = "first", .nameSupplied = True})
        Dim second = client.CreateSoftwarePackageProcedureGroup(sessionId, New CreateSoftwarePackageProcedureGroupProperties With {.name = "second", .nameSupplied = True})
        ' Nothing is passed for the required-properties argument, and the name still comes back.
        Assert.Equal("first", client.GetSoftwarePackageProcedureGroup(sessionId, first, Nothing).name)

        Dim handle, total As Long?
        Dim handleSpecified, totalSpecified As Boolean
        ' The total must be exactly 2 below, so the two groups created above must be the only ones
        ' listed.
        client.OpenSoftwarePackageProcedureGroupList(sessionId, Nothing, Nothing, handle, handleSpecified, total, totalSpecified)
        Dim listed = client.GetSoftwarePackageProcedureGroups(sessionId, handle.Value, 10)
        client.CloseSoftwarePackageProcedureGroupList(sessionId, handle.Value)
        Assert.Equal(2L, total)
        ' Both id sets are sorted so the comparison ignores server order.
        Assert.Equal({first, second}.OrderBy(Function(id) id), listed.Select(Function(g) g.softwarePackageProcedureGroupId).OrderBy(Function(id) id))

        ' Unlike SetSecurityArea, the group to change is identified by the id inside the
        ' properties object.
        client.SetSoftwarePackageProcedureGroup(sessionId, New SetSoftwarePackageProcedureGroupProperties With {.softwarePackageProcedureGroupId = first, .name = "renamed", .nameSupplied = True})
        Assert.Equal("renamed", client.GetSoftwarePackageProcedureGroup(sessionId, first, Nothing).name)

        ' The synchronous delete takes an array, here holding one id.
        client.DeleteSoftwarePackageProcedureGroups(sessionId, {second})
        Assert.Throws(Of SoapException)(Sub() client.GetSoftwarePackageProcedureGroup(sessionId, second, Nothing))
        client.Logout(sessionId)
    End Sub

End Class
