Imports System.Web.Services.Protocols

Public Class OSInstallationAndScalabilityTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly fixture As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Me.fixture = fixture
    End Sub

    ' A computer made with CreateOSIMComputer is kept by the stand-in, which answers its new
    ' id, through the blocking call and through the Async call's Completed event; the by-name
    ' OS installation calls on it answer, and it is found again by its label with its MAC address.
    <Fact>
    Public Sub CreatedOSIMComputerGetsIdAndTakesByNameCalls()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim props As New CreateOSIMComputerProperties()
        props.computerLabel = "osim-computer"
        props.computerPrimaryMACAddress = "00:11:22:33:44:55"
        ' Without computerPrimaryMACAddressSupplied set, the MAC address would not count as
        ' supplied.
        props.computerPrimaryMACAddressSupplied = True
        Dim computerId As String = client.CreateOSIMComputer(sessionId, props)

        Dim completed As CreateOSIMComputerCompletedEventArgs = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        ' The handler is attached before CreateOSIMComputerAsync so the Completed event cannot be
        ' missed.
        AddHandler client.CreateOSIMComputerCompleted, Sub(sender, e)
                                                           completed = e
                                                           done.Set()
                                                       End Sub
        ' The same properties are sent a second time, so a second computer with the same label is
        ' created.
        client.CreateOSIMComputerAsync(sessionId, props)
        ' A ten-second bound makes a missing event fail instead of hang.
        Assert.True(done.WaitOne(10000))
        Assert.Null(completed.Error)
        Assert.False(String.IsNullOrEmpty(computerId))
        ' Two creations with identical properties must yield two different ids.
        Assert.NotEqual(computerId, completed.Result)

        ' These by-name calls are checked only by not faulting.
        client.RegisterComputerWithOSIMByName(sessionId, "osim-computer")
        client.AssignOSIMTargetsToBootServerByName(sessionId, "boot-server", New String() {"osim-computer"})
        ' The target comes back as name/value pairs, so the MAC address is found by its property
        ' name rather than a typed field.
        Dim targets As OSIMProperties() = client.GetOSIMTargetByName(sessionId, "osim-computer")
        Assert.Contains(targets, Function(p) p.propertyName = "computerPrimaryMACAddress" AndAlso p.propertyValue = "00:11:22:33:44:55")
        client.Logout(sessionId)
    End Sub

    ' The scalability server list opens, pages and closes; a closed handle is refused.
    <Fact>
    Public Sub ScalabilityServerListOpensPagesAndCloses()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim required As New ScalabilityServerPropertiesRequired()
        required.serverLabelRequired = True
        Dim handle As Nullable(Of Long), handleSpecified As Boolean
        Dim total As Nullable(Of Long), totalSpecified As Boolean
        ' Begin passes Nothing for callback and state. End fills handle and total by reference,
        ' like the blocking open.
        Dim opened As IAsyncResult = client.BeginOpenScalabilityServerList(sessionId, required, Nothing, Nothing)
        client.EndOpenScalabilityServerList(opened, handle, handleSpecified, total, totalSpecified)
        Assert.True(handleSpecified AndAlso handle.HasValue)
        ' No scalability server is created, so a missing total or 0 is expected.
        Assert.Equal(0L, total.GetValueOrDefault())

        Dim page() As ScalabilityServerProperties = client.GetScalabilityServers(sessionId, handle.Value, 10)
        ' An empty list may come back as Nothing or as an empty array.
        Assert.True(page Is Nothing OrElse page.Length = 0)
        client.CloseScalabilityServerList(sessionId, handle.Value)
        ' Reading through a closed handle must be refused with a SOAP fault.
        Assert.Throws(Of SoapException)(Sub() client.GetScalabilityServers(sessionId, handle.Value, 10))
        client.Logout(sessionId)
    End Sub

End Class
