' A SOAP client proxy for three Open/Get pairs of remote operations: a container list, a recursive
' container list and a parent container list. Each operation comes in three forms. The blocking
' form calls Invoke and unpacks the reply array by position. The Begin/End pair goes through
' BeginInvoke and EndInvoke with an IAsyncResult. The Async overloads call InvokeAsync with a
' cached callback delegate, and that callback raises a typed Completed event. An Open call returns
' a nullable Long handle and a total count, and a Get call takes a Long listHandle and a count and
' returns an array of SoftwareJobContainerProperties3.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Private Sub OnGetSoftwareJobContainer3OperationCompleted(ByVal arg As Object)
        ' VB keeps each event's handlers in a hidden field named after the event plus "Event",
        ' which is Nothing while no handler is attached, so this test skips building event args
        ' that nobody would receive.
        If (Not (Me.GetSoftwareJobContainer3CompletedEvent) Is Nothing) Then
            ' The completion callback gets a plain Object from InvokeAsync, and this cast recovers
            ' the results array, error, cancellation flag and user state from it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole results array goes into the typed args unchanged, so the event-args class
            ' decides which index holds which value.
            RaiseEvent GetSoftwareJobContainer3Completed(Me, New GetSoftwareJobContainer3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenSoftwareJobContainerListResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobContainerList3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' Invoke looks up SOAP metadata by the method name string, so the string must match this
        ' method's name exactly or the call fails. Only the first three parameters are sent, and
        ' the four ByRef parameters are output only, so their incoming values are ignored.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobContainerList3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3})
        ' The reply array follows the order of the ByRef parameters, so index 0 is the handle.
        ' Converting a Nothing element to Nullable(Of Long) gives a handle without a value rather
        ' than an exception.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flag is marked XmlIgnore, so it is not an XML element of its own. Under
        ' Option Strict Off a Nothing element converts to False. Check it together with
        ' OpenListHandle.HasValue before passing the handle to GetSoftwareJobContainers3.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Index 2 must stay the count. If these indices are shifted, the Boolean and Long
        ' conversions are applied to the wrong values.
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' The last flag pairs with the count in the same way that index 1 pairs with the handle.
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwareJobContainerList3(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the request goes out here, with the same three-element argument array as the
        ' blocking call. No output values are available until EndOpenSoftwareJobContainerList3 is
        ' called with the IAsyncResult this returns. The callback runs when the reply arrives, and
        ' asyncState comes back on the IAsyncResult.
        Return Me.BeginInvoke("OpenSoftwareJobContainerList3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwareJobContainerList3(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' EndInvoke waits for the call started by the matching Begin method and rethrows any error
        ' that call raised. Passing an IAsyncResult from a different operation would unpack the
        ' wrong reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The unpacking mirrors the blocking method index for index, so any change to the reply
        ' layout has to be made in both places.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' After this the caller holds the same four values the synchronous call would have set.
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerList3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3)
        ' With Nothing as user state, a Completed handler cannot tell overlapping calls apart by
        ' UserState.
        Me.OpenSoftwareJobContainerList3Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerList3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal userState As Object)
        ' The delegate is created on the first async call and cached in a field, so later calls
        ' reuse the same callback instance instead of allocating a new one.
        If (Me.OpenSoftwareJobContainerList3OperationCompleted Is Nothing) Then
            ' The delegate targets the private handler below, which turns the raw completion into
            ' the typed OpenSoftwareJobContainerList3Completed event.
            Me.OpenSoftwareJobContainerList3OperationCompleted = AddressOf Me.OnOpenSoftwareJobContainerList3OperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or an error arrives, the cached delegate
        ' receives InvokeCompletedEventArgs, and userState is carried through to the handler
        ' unchanged.
        Me.InvokeAsync("OpenSoftwareJobContainerList3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, Me.OpenSoftwareJobContainerList3OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnOpenSoftwareJobContainerList3OperationCompleted(ByVal arg As Object)
        ' Without subscribers the reply is dropped, and no error surfaces from this path.
        If (Not (Me.OpenSoftwareJobContainerList3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded, so handlers should check them before reading the
            ' output values from the args.
            RaiseEvent OpenSoftwareJobContainerList3Completed(Me, New OpenSoftwareJobContainerList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobContainersResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainers3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobContainerProperties3", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerProperties3", IsNullable:=false)> SoftwareJobContainerProperties3()
        ' Both Long parameters are non-nullable value types, so they are always serialised. Only
        ' sessionId can go out as nil. noOfSoftwareJobContainers is sent as given, and this method
        ' does not check it.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainers3", New Object() {sessionId, listHandle, noOfSoftwareJobContainers})
        ' The reply's single value sits at index 0. Because the return's XmlArrayAttribute allows
        ' nil, a nil array arrives as Nothing, so callers should handle both Nothing and an empty
        ' array.
        Return CType(results(0),SoftwareJobContainerProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainers3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This passes the blocking method's name, so it reuses that method's SOAP attributes and
        ' return mapping.
        Return Me.BeginInvoke("GetSoftwareJobContainers3", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainers3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties3()
        ' This blocks until the matching BeginGetSoftwareJobContainers3 call completes and
        ' rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast here is the same as in the blocking form, and a nil array again arrives as
        ' Nothing.
        Return CType(results(0),SoftwareJobContainerProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainers3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long)
        ' This forwards to the four-argument overload with no user state.
        Me.GetSoftwareJobContainers3Async(sessionId, listHandle, noOfSoftwareJobContainers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainers3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal userState As Object)
        ' This caches the callback on first use, following the same lazy pattern as the other
        ' operations.
        If (Me.GetSoftwareJobContainers3OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainers3OperationCompleted = AddressOf Me.OnGetSoftwareJobContainers3OperationCompleted
        End If
        ' The argument array must list the values in the same order as the blocking method's
        ' parameters, because serialisation maps them by position.
        Me.InvokeAsync("GetSoftwareJobContainers3", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, Me.GetSoftwareJobContainers3OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetSoftwareJobContainers3OperationCompleted(ByVal arg As Object)
        ' The raw reply is handed to an event only when a handler is attached.
        If (Not (Me.GetSoftwareJobContainers3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetSoftwareJobContainers3CompletedEventArgs receives the results array, with the
            ' properties array at index 0.
            RaiseEvent GetSoftwareJobContainers3Completed(Me, New GetSoftwareJobContainers3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenSoftwareJobContainerListRecursiveResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobContainerListRecursive3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' The parameters are shaped like OpenSoftwareJobContainerList3, but a separate operation
        ' name and response element are used. The string must match this method's name for Invoke
        ' to find its metadata.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobContainerListRecursive3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3})
        ' The reply layout is the same as the non-recursive open: handle at 0 and its flag at 1.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The count sits at index 2, and its presence flag is assigned just below.
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' The caller should check this flag before trusting the count, in the same way as for the
        ' handle.
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwareJobContainerListRecursive3(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the recursive open without waiting. The four outputs come only from
        ' EndOpenSoftwareJobContainerListRecursive3.
        Return Me.BeginInvoke("OpenSoftwareJobContainerListRecursive3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwareJobContainerListRecursive3(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' Pass the IAsyncResult from BeginOpenSoftwareJobContainerListRecursive3, because the
        ' positional unpacking below assumes this operation's reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The positions match the blocking recursive open, so keep the two in step.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerListRecursive3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3)
        ' This delegates with Nothing as user state.
        Me.OpenSoftwareJobContainerListRecursive3Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerListRecursive3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal userState As Object)
        ' The recursive open has its own cached delegate field, separate from the non-recursive
        ' one.
        If (Me.OpenSoftwareJobContainerListRecursive3OperationCompleted Is Nothing) Then
            ' Binding to the recursive handler makes the completion raise
            ' OpenSoftwareJobContainerListRecursive3Completed rather than the non-recursive event.
            Me.OpenSoftwareJobContainerListRecursive3OperationCompleted = AddressOf Me.OnOpenSoftwareJobContainerListRecursive3OperationCompleted
        End If
        ' The operation name selects both the request element and the reply mapping, so it must
        ' match the blocking method's name.
        Me.InvokeAsync("OpenSoftwareJobContainerListRecursive3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, Me.OpenSoftwareJobContainerListRecursive3OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnOpenSoftwareJobContainerListRecursive3OperationCompleted(ByVal arg As Object)
        ' The reply is raised as an event only when a handler is attached.
        If (Not (Me.OpenSoftwareJobContainerListRecursive3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole reply array is forwarded, and the args class reads the four outputs from
            ' it.
            RaiseEvent OpenSoftwareJobContainerListRecursive3Completed(Me, New OpenSoftwareJobContainerListRecursive3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobContainersRecursiveResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainersRecursive3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobContainerProperties3", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerProperties3", IsNullable:=false)> SoftwareJobContainerProperties3()
        ' The page request has the same shape as GetSoftwareJobContainers3, but it goes to the
        ' recursive operation. The handle a caller passes is presumably one returned by the
        ' recursive open.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainersRecursive3", New Object() {sessionId, listHandle, noOfSoftwareJobContainers})
        ' The result is a single array at index 0, and a nil array becomes Nothing.
        Return CType(results(0),SoftwareJobContainerProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainersRecursive3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This reuses the blocking method's attributes through its name string.
        Return Me.BeginInvoke("GetSoftwareJobContainersRecursive3", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainersRecursive3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties3()
        ' This waits for the matching Begin call and rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This casts index 0 to the properties array, the same as the synchronous form.
        Return CType(results(0),SoftwareJobContainerProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainersRecursive3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long)
        ' This forwards with no user state.
        Me.GetSoftwareJobContainersRecursive3Async(sessionId, listHandle, noOfSoftwareJobContainers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainersRecursive3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal userState As Object)
        ' This caches the recursive-page callback once.
        If (Me.GetSoftwareJobContainersRecursive3OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainersRecursive3OperationCompleted = AddressOf Me.OnGetSoftwareJobContainersRecursive3OperationCompleted
        End If
        ' The arguments are session, handle and count, in the same order as the blocking method.
        Me.InvokeAsync("GetSoftwareJobContainersRecursive3", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, Me.GetSoftwareJobContainersRecursive3OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetSoftwareJobContainersRecursive3OperationCompleted(ByVal arg As Object)
        ' Completion is turned into an event only when a handler is attached.
        If (Not (Me.GetSoftwareJobContainersRecursive3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, and the array is read from Results.
            RaiseEvent GetSoftwareJobContainersRecursive3Completed(Me, New GetSoftwareJobContainersRecursive3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenParentSoftwareJobContainerListResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenParentSoftwareJobContainerList3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwareJobContainersSpecified As Boolean)
        ' This open asks for the parent containers of softwareJobContainerId. Its count output is
        ' named totalNoOfParentSoftwareJobContainers, but it still sits at index 2.
        Dim results() As Object = Me.Invoke("OpenParentSoftwareJobContainerList3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3})
        ' The handle is at index 0 and its flag at index 1, the same as the other two open
        ' operations.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' This holds the total of parent containers the service reports for the list just opened.
        totalNoOfParentSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' When this flag is False, the count above should not be relied on.
        totalNoOfParentSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenParentSoftwareJobContainerList3(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the request is started here. The parent outputs arrive through
        ' EndOpenParentSoftwareJobContainerList3.
        Return Me.BeginInvoke("OpenParentSoftwareJobContainerList3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenParentSoftwareJobContainerList3(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfParentSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfParentSoftwareJobContainersSpecified As Boolean)
        ' This waits for the call started by BeginOpenParentSoftwareJobContainerList3 and rethrows
        ' any error from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The unpacking is identical to the blocking parent open, index for index.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfParentSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfParentSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwareJobContainerList3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3)
        ' This delegates with Nothing as user state.
        Me.OpenParentSoftwareJobContainerList3Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwareJobContainerList3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal userState As Object)
        ' The parent open keeps its own lazily created callback delegate.
        If (Me.OpenParentSoftwareJobContainerList3OperationCompleted Is Nothing) Then
            ' The delegate targets the parent handler, so the parent-specific event is raised.
            Me.OpenParentSoftwareJobContainerList3OperationCompleted = AddressOf Me.OnOpenParentSoftwareJobContainerList3OperationCompleted
        End If
        ' The name string must match OpenParentSoftwareJobContainerList3 so that its SOAP
        ' attributes apply.
        Me.InvokeAsync("OpenParentSoftwareJobContainerList3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, Me.OpenParentSoftwareJobContainerList3OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnOpenParentSoftwareJobContainerList3OperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.OpenParentSoftwareJobContainerList3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the reply array, error, cancellation flag and user state.
            RaiseEvent OpenParentSoftwareJobContainerList3Completed(Me, New OpenParentSoftwareJobContainerList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetParentSoftwareJobContainersResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetParentSoftwareJobContainers3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobContainerProperties3", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerProperties3", IsNullable:=false)> SoftwareJobContainerProperties3()
        ' The count parameter here is noOfParentSoftwareJobContainers, and it is sent as given
        ' with the session and handle.
        Dim results() As Object = Me.Invoke("GetParentSoftwareJobContainers3", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers})
        ' The reply maps to the same SoftwareJobContainerProperties3 array type as the other two
        ' Get operations, and a nil array becomes Nothing.
        Return CType(results(0),SoftwareJobContainerProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetParentSoftwareJobContainers3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This reuses the blocking parent-page method's metadata through its name string.
        Return Me.BeginInvoke("GetParentSoftwareJobContainers3", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetParentSoftwareJobContainers3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties3()
        ' This waits for the matching Begin call and rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This casts index 0 to the properties array.
        Return CType(results(0),SoftwareJobContainerProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwareJobContainers3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long)
        ' This forwards to the overload with no user state.
        Me.GetParentSoftwareJobContainers3Async(sessionId, listHandle, noOfParentSoftwareJobContainers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwareJobContainers3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long, ByVal userState As Object)
        ' This caches the parent-page callback on first use.
        If (Me.GetParentSoftwareJobContainers3OperationCompleted Is Nothing) Then
            Me.GetParentSoftwareJobContainers3OperationCompleted = AddressOf Me.OnGetParentSoftwareJobContainers3OperationCompleted
        End If
        ' The argument order must match the blocking method's parameters.
        Me.InvokeAsync("GetParentSoftwareJobContainers3", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers}, Me.GetParentSoftwareJobContainers3OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetParentSoftwareJobContainers3OperationCompleted(ByVal arg As Object)
        ' Completion is raised only when a handler is attached.
        If (Not (Me.GetParentSoftwareJobContainers3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the properties array through the typed args, along with Error
            ' and Cancelled.
            RaiseEvent GetParentSoftwareJobContainers3Completed(Me, New GetParentSoftwareJobContainers3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
