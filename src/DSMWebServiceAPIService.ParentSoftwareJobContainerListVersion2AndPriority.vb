Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenParentSoftwareJobContainerListResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenParentSoftwareJobContainerList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwareJobContainersSpecified As Boolean)
        ' Only the three ByVal inputs are sent. The outputs come back in the order handle,
        ' flag, parent count, flag.
        Dim results() As Object = Me.Invoke("OpenParentSoftwareJobContainerList2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2})
        ' The boxed reply value is converted to Nullable(Of Long), and a missing value becomes a
        ' Nullable with no value rather than zero, so test HasValue before using the handle.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' When this flag is False the reply carried no handle, so there is nothing to pass on to
        ' GetParentSoftwareJobContainers2 or CloseParentSoftwareJobContainerList2.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total lets a caller plan its paging. For example, a total of 250 read 100 at a time
        ' takes three Get calls that ask for 100, 100 and 50.
        totalNoOfParentSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' This flag works like the handle's flag. When it is False the total was absent and should
        ' not be used to size a paging loop.
        totalNoOfParentSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenParentSoftwareJobContainerList2(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with EndOpenParentSoftwareJobContainerList2 to read the handle and the count.
        Return Me.BeginInvoke("OpenParentSoftwareJobContainerList2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenParentSoftwareJobContainerList2(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfParentSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfParentSoftwareJobContainersSpecified As Boolean)
        ' Pass the IAsyncResult that BeginOpenParentSoftwareJobContainerList2 returned. A failure
        ' of the call throws here, before any ByRef output is assigned, so those keep whatever
        ' values the caller passed in.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' As in the synchronous path, the count and its flag are copied separately, so a caller
        ' that skips the flag may read an empty Nullable.
        totalNoOfParentSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfParentSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2)
        ' With Nothing as userState the base class makes no duplicate check, so any number of
        ' these calls may be pending at once, and their Completed events carry no state to match
        ' them with their starts.
        Me.OpenParentSoftwareJobContainerList2Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal userState As Object)
        ' The field holds one delegate to the handler below, and InvokeAsync calls it when each
        ' pending call of this operation completes.
        If (Me.OpenParentSoftwareJobContainerList2OperationCompleted Is Nothing) Then
            Me.OpenParentSoftwareJobContainerList2OperationCompleted = AddressOf Me.OnOpenParentSoftwareJobContainerList2OperationCompleted
        End If
        ' A non-Nothing userState that is still attached to a pending call makes the base class
        ' throw ArgumentException, so give each concurrent call its own state object.
        Me.InvokeAsync("OpenParentSoftwareJobContainerList2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, Me.OpenParentSoftwareJobContainerList2OperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenParentSoftwareJobContainerList2OperationCompleted(ByVal arg As Object)
        ' VB RaiseEvent already does nothing when no handler is attached. This explicit test also
        ' skips the cast and the allocation of the args object in that case.
        If (Not (Me.OpenParentSoftwareJobContainerList2CompletedEvent) Is Nothing) Then
            ' arg comes from InvokeAsync through the delegate assigned above, which is why it can
            ' be cast to InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is Me, so one handler attached to several clients can tell which client
            ' finished.
            RaiseEvent OpenParentSoftwareJobContainerList2Completed(Me, New OpenParentSoftwareJobContainerList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetParentSoftwareJobContainersResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetParentSoftwareJobContainers2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobContainerProperties2", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerProperties2", IsNullable:=false)> SoftwareJobContainerProperties2()
        ' listHandle is the value from OpenParentSoftwareJobContainerList2. The array may be
        ' Nothing, since its wrapper is nillable.
        Dim results() As Object = Me.Invoke("GetParentSoftwareJobContainers2", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers})
        ' Nothing here compares the array length with noOfParentSoftwareJobContainers, so loop
        ' over the items that came back rather than over the requested count.
        Return CType(results(0),SoftwareJobContainerProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetParentSoftwareJobContainers2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult returned here is the only way to get the array later. Keep it until
        ' EndGetParentSoftwareJobContainers2 is called.
        Return Me.BeginInvoke("GetParentSoftwareJobContainers2", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetParentSoftwareJobContainers2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties2()
        ' Rethrows any error from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType succeeds for Nothing as well as for an array, so a null check is still needed
        ' before the items are read.
        Return CType(results(0),SoftwareJobContainerProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwareJobContainers2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long)
        ' The paging arguments pass through unchanged. A zero or negative count is not checked on
        ' this side.
        Me.GetParentSoftwareJobContainers2Async(sessionId, listHandle, noOfParentSoftwareJobContainers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwareJobContainers2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long, ByVal userState As Object)
        ' This field is separate from the Open and Close fields, so completions of different
        ' operations never reach each other's handler.
        If (Me.GetParentSoftwareJobContainers2OperationCompleted Is Nothing) Then
            Me.GetParentSoftwareJobContainers2OperationCompleted = AddressOf Me.OnGetParentSoftwareJobContainers2OperationCompleted
        End If
        ' The values sent match GetParentSoftwareJobContainers2 exactly. The array arrives later
        ' through GetParentSoftwareJobContainers2Completed, not from this method.
        Me.InvokeAsync("GetParentSoftwareJobContainers2", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers}, Me.GetParentSoftwareJobContainers2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetParentSoftwareJobContainers2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetParentSoftwareJobContainers2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the returned array at index 0, the same slot the synchronous method
            ' reads.
            RaiseEvent GetParentSoftwareJobContainers2Completed(Me, New GetParentSoftwareJobContainers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CloseParentSoftwareJobContainerListResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseParentSoftwareJobContainerList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Unlike the first version (CloseParentSoftwarePackageJobContainerList), this name
        ' matches its Open and Get partners. Nothing comes back; a failure throws.
        Me.Invoke("CloseParentSoftwareJobContainerList2", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseParentSoftwareJobContainerList2(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Nothing in this class keeps or clears the handle. The caller alone decides when it stops
        ' passing it to GetParentSoftwareJobContainers2.
        Return Me.BeginInvoke("CloseParentSoftwareJobContainerList2", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseParentSoftwareJobContainerList2(ByVal asyncResult As System.IAsyncResult)
        ' The empty results array is ignored. What matters is that EndInvoke throws here if the
        ' close failed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwarding with Nothing means this close is never refused because of a duplicate
        ' userState.
        Me.CloseParentSoftwareJobContainerList2Async(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseParentSoftwareJobContainerList2OperationCompleted Is Nothing) Then
            Me.CloseParentSoftwareJobContainerList2OperationCompleted = AddressOf Me.OnCloseParentSoftwareJobContainerList2OperationCompleted
        End If
        ' listHandle is the value from OpenParentSoftwareJobContainerList2. The outcome arrives
        ' only through CloseParentSoftwareJobContainerList2Completed.
        Me.InvokeAsync("CloseParentSoftwareJobContainerList2", New Object() {sessionId, listHandle}, Me.CloseParentSoftwareJobContainerList2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseParentSoftwareJobContainerList2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseParentSoftwareJobContainerList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close has no results, so only Error, Cancelled and UserState are passed on.
            RaiseEvent CloseParentSoftwareJobContainerList2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareJobContainerPriority(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, ByVal priority As Long)
        ' priority is a plain Long, as on the job container properties, so it is always sent.
        ' The operation returns nothing; a failure throws.
        Me.Invoke("SetSoftwareJobContainerPriority", New Object() {sessionId, softwareJobContainerId, priority})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwareJobContainerPriority(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal priority As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' priority is boxed as a Long in third place, matching the third parameter of the
        ' synchronous method.
        Return Me.BeginInvoke("SetSoftwareJobContainerPriority", New Object() {sessionId, softwareJobContainerId, priority}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwareJobContainerPriority(ByVal asyncResult As System.IAsyncResult)
        ' A failed priority change throws here. Without this call the caller never learns whether
        ' the change went through.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJobContainerPriorityAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal priority As Long)
        ' The priority passes through unchanged. No range is checked on this side, so any Long,
        ' negatives included, is sent.
        Me.SetSoftwareJobContainerPriorityAsync(sessionId, softwareJobContainerId, priority, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJobContainerPriorityAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal priority As Long, ByVal userState As Object)
        ' This field is distinct from the fields of the three list operations, so a priority
        ' change reports through its own handler and event.
        If (Me.SetSoftwareJobContainerPriorityOperationCompleted Is Nothing) Then
            Me.SetSoftwareJobContainerPriorityOperationCompleted = AddressOf Me.OnSetSoftwareJobContainerPriorityOperationCompleted
        End If
        ' The request holds the same three values as SetSoftwareJobContainerPriority, so the
        ' blocking path and the event-based path send the same message.
        Me.InvokeAsync("SetSoftwareJobContainerPriority", New Object() {sessionId, softwareJobContainerId, priority}, Me.SetSoftwareJobContainerPriorityOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwareJobContainerPriorityOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwareJobContainerPriorityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers learn of success only from Error being Nothing and Cancelled being False,
            ' because there is no return value to inspect.
            RaiseEvent SetSoftwareJobContainerPriorityCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
