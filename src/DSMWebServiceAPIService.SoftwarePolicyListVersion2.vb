Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePolicyResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicy2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2) As <System.Xml.Serialization.XmlElementAttribute("softwarePolicyProperties2", IsNullable:=true)> SoftwarePolicyProperties2
        ' Sits between GetSoftwarePolicy and GetSoftwarePolicy3: the same three inputs, with
        ' the version 2 selector and result. The policy may come back as Nothing.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicy2", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2})
        ' Invoke writes the three arguments as child elements of one wrapped request and blocks
        ' until the reply is read. It hands back the reply values as an object array in which
        ' index 0 is the return value. A SOAP fault is thrown here as a SoapException and never
        ' reaches the cast.
        Return CType(results(0),SoftwarePolicyProperties2)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePolicy2(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke sends the same request without blocking. The returned IAsyncResult must be
        ' passed to EndGetSoftwarePolicy2 to get the policy, and asyncState comes back through its
        ' AsyncState.
        Return Me.BeginInvoke("GetSoftwarePolicy2", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePolicy2(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyProperties2
        ' Rethrows any failure of the call before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the blocking call, index 0 is the policy because a Function's return value leads
        ' the reply array.
        Return CType(results(0),SoftwarePolicyProperties2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicy2Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2)
        ' The short overload passes Nothing as userState, so a completion handler cannot tell such
        ' calls apart by their state object.
        Me.GetSoftwarePolicy2Async(sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicy2Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2, ByVal userState As Object)
        ' The completion delegate is built on the first event-based call and kept in its field, so
        ' every later call reuses the same instance.
        If (Me.GetSoftwarePolicy2OperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below, which InvokeAsync calls once the request
            ' finishes.
            Me.GetSoftwarePolicy2OperationCompleted = AddressOf Me.OnGetSoftwarePolicy2OperationCompleted
        End If
        ' InvokeAsync returns at once and posts completion through the AsyncOperation it creates
        ' for userState. When a synchronization context is present, such as a UI thread, the
        ' handler runs on the thread that started the call.
        Me.InvokeAsync("GetSoftwarePolicy2", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2}, Me.GetSoftwarePolicy2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion callback into the typed GetSoftwarePolicy2Completed event.
    ''' </summary>
    Private Sub OnGetSoftwarePolicy2OperationCompleted(ByVal arg As Object)
        ' GetSoftwarePolicy2CompletedEvent is the hidden delegate behind the event and stays
        ' Nothing until a handler is attached, so with no handler the event args are never built.
        If (Not (Me.GetSoftwarePolicy2CompletedEvent) Is Nothing) Then
            ' arg comes from InvokeAsync as an InvokeCompletedEventArgs holding Results, Error,
            ' Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Check Error and Cancelled before reading the policy from the event args.
            RaiseEvent GetSoftwarePolicy2Completed(Me, New GetSoftwarePolicy2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenSoftwarePolicyListResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePolicyList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        ' Only the three ByVal inputs are sent. The four ByRef parameters are outputs, filled
        ' from the response in the order handle, flag, total, flag.
        Dim results() As Object = Me.Invoke("OpenSoftwarePolicyList2", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2})
        ' A Sub has no return value, so the first output, the list handle, sits at index 0. A nil
        ' handle in the reply leaves the Nullable(Of Long) without a value.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flag is marked XmlIgnore, so it is not an element of its own; the
        ' serializer sets it to tell whether the handle element was present. Check it before using
        ' OpenListHandle.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total follows the same pattern: HasValue is False when the element is nil or absent,
        ' and its Specified flag comes next.
        totalNoOfSoftwarePolicies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePolicyList2(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The handle and the total are read by EndOpenSoftwarePolicyList2.
        Return Me.BeginInvoke("OpenSoftwarePolicyList2", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwarePolicyList2(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        ' Same index order as the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' These outputs are written only after EndInvoke returns; if it throws, the caller's
        ' variables keep whatever they held before.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePolicies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicyList2Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2)
        Me.OpenSoftwarePolicyList2Async(sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicyList2Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired2 As SoftwarePolicyPropertiesRequired2, ByVal userState As Object)
        If (Me.OpenSoftwarePolicyList2OperationCompleted Is Nothing) Then
            Me.OpenSoftwarePolicyList2OperationCompleted = AddressOf Me.OnOpenSoftwarePolicyList2OperationCompleted
        End If
        ' The request carries only the three inputs. The handle and total come back later in the
        ' event args' Results, because an event-based call has no ByRef parameters to fill.
        Me.InvokeAsync("OpenSoftwarePolicyList2", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired2}, Me.OpenSoftwarePolicyList2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the open request completes, with or without an error.
    ''' </summary>
    Private Sub OnOpenSoftwarePolicyList2OperationCompleted(ByVal arg As Object)
        ' Without a subscriber the handle opened on the server is never seen by the caller.
        If (Not (Me.OpenSoftwarePolicyList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results is the same four-value array the blocking call reads, and it is
            ' handed whole to the event args.
            RaiseEvent OpenSoftwarePolicyList2Completed(Me, New OpenSoftwarePolicyList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePoliciesResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicies2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwarePolicyProperties2", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyProperties2", IsNullable:=false)> SoftwarePolicyProperties2()
        ' listHandle is the value from OpenSoftwarePolicyList2. A nil array comes back as
        ' Nothing, not as an empty array.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicies2", New Object() {sessionId, listHandle, noOfSoftwarePolicies})
        ' The array length is whatever the reply holds; nothing here checks it against
        ' noOfSoftwarePolicies.
        Return CType(results(0),SoftwarePolicyProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePolicies2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' listHandle and noOfSoftwarePolicies are plain Long values, so they are sent as numbers
        ' even when zero; only sessionId can go out as nil.
        Return Me.BeginInvoke("GetSoftwarePolicies2", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePolicies2(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyProperties2()
        ' EndInvoke waits if the request has not finished and rethrows its fault before any cast
        ' runs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePolicyProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicies2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long)
        Me.GetSoftwarePolicies2Async(sessionId, listHandle, noOfSoftwarePolicies, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicies2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal userState As Object)
        ' The completion delegate is created once, lazily, as for the other operations in this
        ' class.
        If (Me.GetSoftwarePolicies2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicies2OperationCompleted = AddressOf Me.OnGetSoftwarePolicies2OperationCompleted
        End If
        ' userState is passed to InvokeAsync and returned in the event args' UserState, letting a
        ' handler match each page to the request that asked for it.
        Me.InvokeAsync("GetSoftwarePolicies2", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, Me.GetSoftwarePolicies2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePolicies2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePolicies2CompletedEvent) Is Nothing) Then
            ' Same check-then-raise pattern as for GetSoftwarePolicy2. The handler also runs for
            ' faults and cancellations, so the event args carry Error and Cancelled alongside
            ' Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePolicies2Completed(Me, New GetSoftwarePolicies2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
