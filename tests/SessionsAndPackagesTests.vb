Imports System.Text

Public Class SessionsAndPackagesTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly fixture As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Me.fixture = fixture
    End Sub

    ' An NTLM message of the given type as the stand-ins exchange it: signature, type, payload.
    Private Shared Function Token(ByVal type As Byte, ByVal payload() As Byte) As AuthenticationData
        ' The message opens with the 8-byte ASCII signature "NTLMSSP" plus a terminating zero
        ' byte.
        Dim bytes As New List(Of Byte)(Encoding.ASCII.GetBytes("NTLMSSP" & Chr(0)))
        ' The type is written as a 4-byte little-endian value: the type byte followed by three
        ' zeros.
        bytes.AddRange(New Byte() {type, 0, 0, 0})
        bytes.AddRange(payload)
        ' The USER environment variable is appended as ASCII, or nothing when it is unset.
        bytes.AddRange(Encoding.ASCII.GetBytes(If(Environment.GetEnvironmentVariable("USER"), "")))
        Dim text As String = Convert.ToBase64String(bytes.ToArray())
        ' size is the length of the Base64 text, not of the bytes: type 3 with an 8-byte nonce and
        ' USER "abc" is 8+4+8+3 = 23 bytes, which encodes to 32 characters.
        Return New AuthenticationData With {.authenticationData = text, .size = text.Length}
    End Function

    ' A WSChallenge round, answered with WSAuthenticate, opens a session.
    <Fact>
    Public Sub WSChallengeRoundOpensSession()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        ' Both start as Nothing and are filled by WSChallenge through ByRef arguments.
        Dim sessionId As String = Nothing
        Dim challenge As String = Nothing
        ' The opening round sends a type 1 message with an empty payload.
        client.WSChallenge(sessionId, "manager", CompRequiresAuthentication.COREQUIRESAUTHENTICATION, Token(1, New Byte() {}), challenge)
        Assert.False(String.IsNullOrEmpty(sessionId))

        Dim authorized As Boolean
        ' The 8 bytes that follow the first 12 bytes of the decoded challenge are taken and echoed
        ' back as the payload of the type 3 message.
        Dim nonce() As Byte = Convert.FromBase64String(challenge).Skip(12).Take(8).ToArray()
        client.WSAuthenticate(sessionId, "manager", CompRequiresAuthentication.COREQUIRESAUTHENTICATION, Token(3, nonce), authorized)
        Assert.True(authorized)
        ' IsSessionOpen checks the session on the fixture's manager directly, not only the
        ' authorized flag the client reports.
        Assert.True(fixture.Manager.IsSessionOpen(sessionId))
        ' This call has no assertion; the test passes only if the new session is accepted without
        ' a fault.
        client.GetInstalledComponents3(sessionId, New DsmComponents() {DsmComponents.SOFTWAREDELIVERY})
        client.Logout(sessionId)
    End Sub

    ' Created packages come back through the package list; SetSoftwarePackage changes one.
    <Fact>
    Public Sub PackagesListAndSet()
        Dim client As DSMWebServiceAPIService = fixture.NewClient()
        Dim sessionId As String = fixture.Login(client)
        Dim ids As New List(Of String)
        For Each name As String In {"pkgA", "pkgB"}
            ids.Add(client.CreateSoftwarePackage(sessionId, New CreateSoftwarePackageProperties With {
                .softwarePackageName = name, .softwarePackageNameSupplied = True,
                .softwarePackageVersion = "1.0", .softwarePackageVersionSupplied = True}))
        Next

        ' The comment flag is required here because the same object is reused below to read back
        ' the changed comment.
        Dim required As New SoftwarePackagePropertiesRequired With {.softwarePackageIdRequired = True, .softwarePackageNameRequired = True, .commentRequired = True}
        Dim handle As Long?, handleSpecified As Boolean, total As Long?, totalSpecified As Boolean
        client.OpenSoftwarePackageList(sessionId, required, handle, handleSpecified, total, totalSpecified)
        ' The reported total is used as the fetch count so every package is read in one call.
        Dim packages() As SoftwarePackageProperties = client.GetSoftwarePackages(sessionId, handle.Value, total.Value)
        client.CloseSoftwarePackageList(sessionId, handle.Value)
        ' Filtering to the created ids lets the check pass even when the manager holds other
        ' packages.
        Assert.Equal(ids.OrderBy(Function(id) id), packages.Select(Function(p) p.softwarePackageId).Where(Function(id) ids.Contains(id)).OrderBy(Function(id) id))
        ' Single also checks that the id appears exactly once in the list.
        Assert.Equal("pkgB", packages.Single(Function(p) p.softwarePackageId = ids(1)).softwarePackageName)

        ' Only the comment is marked supplied, so the name must stay "pkgA", as the assertion
        ' after the read-back checks.
        client.SetSoftwarePackage(sessionId, New SetSoftwarePackageProperties With {
            .softwarePackageId = ids(0), .softwarePackageIdSupplied = True,
            .comment = "changed", .commentSupplied = True})
        Dim changed As SoftwarePackageProperties = client.GetSoftwarePackage(sessionId, ids(0), required)
        Assert.Equal("changed", changed.comment)
        Assert.Equal("pkgA", changed.softwarePackageName)
        client.Logout(sessionId)
    End Sub

End Class
