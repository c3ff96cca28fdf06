Imports System.Reflection
Imports System.Threading
Imports System.Web.Services.Protocols

''' <summary>
''' xUnit builds one ManagerFixture for this class and passes the same instance to each test's
''' constructor, so all three tests log in to one running manager.
''' </summary>
Public Class AllOperationsTests
    Implements IClassFixture(Of ManagerFixture)

    Private ReadOnly Host As ManagerFixture

    Public Sub New(ByVal fixture As ManagerFixture)
        Host = fixture
    End Sub

    ' Every blocking operation once, with empty arguments and a live session: each comes back
    ' or fails with the stand-in's SOAP fault; anything else is the proxy's own fault.
    <Fact>
    Public Sub EveryOperationComesBackOrFaults()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        Dim failures As New List(Of String)
        ' Only public instance methods that carry SoapDocumentMethodAttribute are taken. OrderBy
        ' on the Boolean key puts False before True, so Logout sorts last and the session stays
        ' open for every other call. OrderBy is stable, so the rest keep their reflection order.
        Dim operations = GetType(DSMWebServiceAPIService).GetMethods(BindingFlags.Public Or BindingFlags.Instance).
            Where(Function(m) m.GetCustomAttribute(Of SoapDocumentMethodAttribute)() IsNot Nothing).OrderBy(Function(m) m.Name = "Logout")
        For Each operation In operations
            ' Each call gets one argument per parameter, built by Argument, so no operation needs
            ' its own setup.
            Dim args = operation.GetParameters().Select(Function(p) Argument(p, sessionId)).ToArray()
            Try
                ' Invoke wraps whatever the operation throws in TargetInvocationException. The
                ' filtered Catch below swallows it only when the inner exception is a
                ' SoapException, meaning the server answered with a fault; every other exception
                ' is recorded.
                operation.Invoke(client, args)
            Catch ex As TargetInvocationException When TypeOf ex.InnerException Is SoapException
            Catch ex As Exception
                ' Exceptions thrown by Invoke itself, such as a wrong argument count, have no
                ' inner exception, so the outer one is reported instead.
                failures.Add(operation.Name & ": " & If(ex.InnerException, ex).ToString())
            End Try
        Next
        ' Failures are collected rather than asserted one by one, so a single run reports every
        ' failing operation.
        Assert.True(failures.Count = 0, failures.Count & " failing:" & vbLf & String.Join(vbLf, failures))
    End Sub

    Private Shared Function Argument(ByVal parameter As System.Reflection.ParameterInfo, ByVal sessionId As String) As Object
        ' The match on the parameter name ignores case, so every operation that takes a session
        ' gets the live one.
        If String.Equals(parameter.Name, "sessionId", StringComparison.OrdinalIgnoreCase) Then Return sessionId
        ' ByRef (out) parameters such as handle or total have a Type like Long&, which Activator
        ' cannot create. The element type is used instead.
        Dim type = If(parameter.ParameterType.IsByRef, parameter.ParameterType.GetElementType(), parameter.ParameterType)
        ' Value types get their default, e.g. Boolean gives False and Long? gives Nothing;
        ' reference types get Nothing.
        Return If(type.IsValueType, Activator.CreateInstance(type), Nothing)
    End Function

    <Fact>
    Public Sub BeginEndCreateSoftwarePackageProcedureGroupReturnsItsId()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        ' The callback and state are Nothing. EndCreate… blocks until the reply arrives and
        ' returns the new id.
        Dim pending = client.BeginCreateSoftwarePackageProcedureGroup(sessionId, New CreateSoftwarePackageProcedureGroupProperties With {.name = "begun", .nameSupplied = True}, Nothing, Nothing)
        Dim id = client.EndCreateSoftwarePackageProcedureGroup(pending)
        Assert.Equal("begun", client.GetSoftwarePackageProcedureGroup(sessionId, id, Nothing).name)
    End Sub

    <Fact>
    Public Sub CreateSoftwarePackageProcedureGroupAsyncRaisesCompletedWithTheId()
        Dim client = Host.NewClient()
        Dim sessionId = Host.Login(client)
        Dim completed As CreateSoftwarePackageProcedureGroupCompletedEventArgs = Nothing
        Dim done As New ManualResetEvent(False)
        ' The handler is attached before the Async call so the Completed event cannot be missed.
        ' It runs off the test thread, and done.Set makes the value of completed visible after
        ' WaitOne.
        AddHandler client.CreateSoftwarePackageProcedureGroupCompleted, Sub(sender, e)
                                                                            completed = e
                                                                            done.Set()
                                                                        End Sub
        client.CreateSoftwarePackageProcedureGroupAsync(sessionId, New CreateSoftwarePackageProcedureGroupProperties With {.name = "async", .nameSupplied = True})
        ' The wait is bounded at ten seconds, so a missing Completed event fails the test instead
        ' of hanging it.
        Assert.True(done.WaitOne(10000))
        Assert.Null(completed.Error)
        Assert.Equal("async", client.GetSoftwarePackageProcedureGroup(sessionId, completed.Result, Nothing).name)
    End Sub

End Class
