Imports System.Web.Services.Protocols

''' <summary>
''' Every test uses its own host and group names. This keeps counts such as total = 1 apart from
''' objects that other tests in this class create on the same shared manager.
''' </summary>
Public Class ComputersUsersGroupsQueriesTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly fixture As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Every computer gets the same network address. Only the host name differs, and the returned
    ''' string is the new computer's id.
    ''' </summary>
    Private Shared Function NewComputer(ByVal client As DSMWebServiceAPIService, ByVal sessionId As String, ByVal hostName As String) As String
        Return client.CreateComputer(sessionId, New CreateComputerProperties() With {.computerHostName = hostName, .computerPrimaryNetworkAddress = "10.0.0.1"})
    End Function

    ' The query list of a unit opens, pages and closes; a closed handle is refused.
    <Fact>
    Public Sub UnitQueryListOpensPagesAndCloses()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim computerId As String = NewComputer(client, sessionId, "query-host")
        Dim handle As Long?, handleSet As Boolean, total As Long?, totalSet As Boolean
        ' The Required flags choose which fields come back. handle and total arrive as ByRef out
        ' values, each with a flag telling whether it was sent.
        client.OpenUnitQueryList(sessionId, computerId, New UnitQueryPropertiesRequired() With {.queryIdRequired = True, .queryNameRequired = True}, handle, handleSet, total, totalSet)
        Assert.True(handleSet)
        Dim page As UnitQueryProperties() = client.GetUnitQueries(sessionId, handle.Value, 10)
        ' A page of 10 covers the whole list while total is at most 10. A missing page counts as 0
        ' and a missing total as 0, so a fresh computer with no queries passes whether the reply
        ' is Nothing or empty.
        Assert.Equal(total.GetValueOrDefault(), CLng(If(page Is Nothing, 0, page.Length)))
        client.CloseUnitQueryList(sessionId, handle.Value)
        ' Once closed, the same handle must be refused with a SOAP fault.
        Assert.Throws(Of SoapException)(Sub() client.GetUnitQueries(sessionId, handle.Value, 10))
        client.Logout(sessionId)
    End Sub

    ' FindUserProfile finds a profile made with CreateUserProfile; FindUserAccount finds no
    ' account under a name never made.
    <Fact>
    Public Sub FindUserProfileFindsCreatedProfile()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        client.CreateUserProfile(sessionId, New CreateUserProfileProperties() With {.userProfileName = "user-profile"})
        Dim total As Long?, totalSet As Boolean
        ' The search is capped at 10 results; total and totalSet receive the full match count.
        Dim profiles As UserProfileProperties() = client.FindUserProfile(sessionId, "user-profile", 10, New UserProfilePropertiesRequired(), total, totalSet)
        Assert.Single(profiles)
        ' One match, because "user-profile" is created only in this test.
        Assert.Equal(1L, total.Value)
        ' total and totalSet are reused and not checked for the account search.
        Dim accounts As UserAccountProperties() = client.FindUserAccount(sessionId, "nobody", 10, New UserAccountPropertiesRequired(), total, totalSet)
        ' An empty reply may deserialize as Nothing or as an empty array, so both are accepted.
        Assert.True(accounts Is Nothing OrElse accounts.Length = 0)
        client.Logout(sessionId)
    End Sub

    ' The unit member list of a unit group lists its two linked computers; a computer's
    ' group list, opened through Begin/End, holds the group.
    <Fact>
    Public Sub UnitGroupUnitMemberListPagesItsTotal()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim groupId As String = client.CreateUnitGroup(sessionId, Nothing, New CreateUnitGroupProperties() With {.groupLabel = "member-group"})
        Dim computerIds As String() = {NewComputer(client, sessionId, "member-a"), NewComputer(client, sessionId, "member-b")}
        ' Both new computers join the new group, which starts empty, so its member total should be
        ' exactly 2.
        client.LinkComputersToUnitGroup(sessionId, groupId, computerIds)
        Dim handle As Long?, handleSet As Boolean, total As Long?, totalSet As Boolean
        client.OpenUnitGroupUnitMembersList(sessionId, groupId, Nothing, New UnitPropertiesRequired(), handle, handleSet, total, totalSet)
        Assert.Equal(2L, total.Value)
        ' A page size of 10 covers both members in one read.
        Assert.Equal(2, client.GetUnitGroupUnitMembers(sessionId, handle.Value, 10).Length)
        client.CloseUnitGroupUnitMembersList(sessionId, handle.Value)
        ' Begin passes Nothing for callback and state. End fills the same handle and total
        ' variables by reference, replacing the values of the member list just closed.
        Dim pending As IAsyncResult = client.BeginOpenUnitUnitGroupList(sessionId, computerIds(0), UnitType.WSUNITDISCOVEREDCOMPUTER, New UnitGroupPropertiesRequired(), Nothing, Nothing)
        client.EndOpenUnitUnitGroupList(pending, handle, handleSet, total, totalSet)
        ' member-a belongs only to this group, so its group list totals 1.
        Assert.Equal(1L, total.Value)
        client.CloseUnitUnitGroupList(sessionId, handle.Value)
        client.Logout(sessionId)
    End Sub

    ' FindComputer finds a computer made with CreateComputer by its host name, and
    ' SearchComputerProperty by COMPUTERHOSTNAME returns exactly its id.
    <Fact>
    Public Sub FindComputerFindsCreatedComputer()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim computerId As String = NewComputer(client, sessionId, "found-host")
        Dim total As Long?, totalSet As Boolean
        ' computerHostNameRequired asks for the host name, so the returned entries carry it for
        ' the check below.
        Dim found As ComputerProperties() = client.FindComputer(sessionId, "found-host", 10, New ComputerPropertiesRequired() With {.computerHostNameRequired = True}, total, totalSet)
        ' Assert.Single returns the one element, whose host name is then compared.
        Assert.Equal("found-host", Assert.Single(found).computerHostName)
        Assert.True(totalSet)
        Assert.Equal(1L, total.Value)
        ' The comparison is on the whole array, so any extra id found under "found-host" fails it.
        Assert.Equal(New String() {computerId}, client.SearchComputerProperty(sessionId, PROPERTYTYPE.COMPUTERHOSTNAME, "found-host"))
        client.Logout(sessionId)
    End Sub

    ' A unit group made by name with one computer, linked by name to a second, is found by
    ' its name, and the member list of the id it comes back with holds both computers.
    <Fact>
    Public Sub UnitGroupByNameLinksComputersByName()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim computerIds As String() = {NewComputer(client, sessionId, "byname-1"), NewComputer(client, sessionId, "byname-2")}
        ' The group is created by name with "byname-1" as a member given by host name.
        client.CreateUnitGroupByName(sessionId, Nothing, New CreateUnitGroupPropertiesByName() With {.groupLabel = "byname-group"}, {"byname-1"}, False)
        ' The second computer is linked by group name and computer name, not by ids.
        client.LinkComputersToUnitGroupByName(sessionId, New UnitGroupPropertiesByName() With {.unitGroupName = "byname-group"}, {New ComputerPropertiesByName() With {.computerName = "byname-2"}})
        Dim group As UnitGroupProperties = client.GetUnitGroupByName(sessionId, "byname-group", ObjectPreference.LOCALLY, New UnitGroupPropertiesRequired() With {.groupLabelRequired = True})
        Assert.Equal("byname-group", group.groupLabel)
        Dim handle As Long?, handleSet As Boolean, total As Long?, totalSet As Boolean
        ' The group's UUID from the by-name read opens the member list. computerUUIDRequired makes
        ' each member carry its id.
        client.OpenUnitGroupComputerMembersList(sessionId, group.groupUUID, Nothing, New ComputerPropertiesRequired() With {.computerUUIDRequired = True}, handle, handleSet, total, totalSet)
        Assert.Equal(2L, total.Value)
        Dim members As ComputerProperties() = client.GetUnitGroupComputerMembers(sessionId, handle.Value, 10)
        ' Both sides are sorted before comparing, so member order from the server does not matter.
        Assert.Equal(computerIds.OrderBy(Function(i) i), members.Select(Function(c) c.computerUUID).OrderBy(Function(i) i))
        client.CloseUnitGroupComputerMembersList(sessionId, handle.Value)
        client.Logout(sessionId)
    End Sub

End Class
