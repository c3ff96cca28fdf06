' Each remote operation below can be called four ways: a blocking method, a Begin/End pair, and an
' event-based Async method. Every form hands the operation name and an argument array to the
' SoapHttpClientProtocol base, which serializes the request, posts it and deserializes the reply.
' The blocking and End forms return the result or rethrow errors directly. The Async forms route
' completion through a per-operation callback delegate, created on first use, which repackages the
' base class's InvokeCompletedEventArgs into a completion event. The name string and argument
' order must match the parameter list of the attribute-bearing method of that name, because the
' base class serializes using that method's metadata.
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
    Public Overloads Sub GetAllSecurityClassPermissionsForSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal userState As Object)
        ' The completion delegate is created on the first Async call for this operation and then
        ' reused, so every later call shares one callback instance. The base class invokes it once
        ' for each request that finishes.
        If (Me.GetAllSecurityClassPermissionsForSecurityProfileOperationCompleted Is Nothing) Then
            Me.GetAllSecurityClassPermissionsForSecurityProfileOperationCompleted = AddressOf Me.OnGetAllSecurityClassPermissionsForSecurityProfileOperationCompleted
        End If
        ' InvokeAsync returns immediately. userState travels with the request and comes back in
        ' the completion event, which is how a caller tells concurrent calls apart. A non-Nothing
        ' userState is also the key CancelAsync uses, so it must not be reused while an earlier
        ' call with the same value is still pending.
        Me.InvokeAsync("GetAllSecurityClassPermissionsForSecurityProfile", New Object() {sessionId, securityProfileUUID}, Me.GetAllSecurityClassPermissionsForSecurityProfileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this when a request started by InvokeAsync finishes. It passes an
    ''' InvokeCompletedEventArgs, which the CType below relies on.
    ''' </summary>
    Private Sub OnGetAllSecurityClassPermissionsForSecurityProfileOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is tested so the arguments are only unpacked when a
        ' handler is attached. A completion with no subscriber is dropped, including any Error it
        ' carries.
        If (Not (Me.GetAllSecurityClassPermissionsForSecurityProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. Handlers should
            ' check Error and Cancelled before reading the result, because a failed or cancelled
            ' call has no usable reply.
            RaiseEvent GetAllSecurityClassPermissionsForSecurityProfileCompleted(Me, New GetAllSecurityClassPermissionsForSecurityProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityGroupsPermissions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityGroupsUUIDs() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfilesUUIDs() As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfGetSecurityGroupsPermissions", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityGroupPermissionsArray", IsNullable:=false)> GetSecurityGroupPermissions()
        ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport failure,
        ' so nothing is returned in those cases. Because sessionId and both arrays are declared
        ' nullable, a Nothing argument is sent as an explicit nil element rather than omitted.
        ' Each array member becomes a stringElements element, so two group UUIDs and one profile
        ' UUID produce two and one child elements.
        Dim results() As Object = Me.Invoke("GetSecurityGroupsPermissions", New Object() {sessionId, securityClassType, securityGroupsUUIDs, securityProfilesUUIDs})
        ' results holds the return value first, followed by any out parameters. The return array
        ' is declared nullable, so a nil reply yields Nothing here rather than an empty array.
        Return CType(results(0),GetSecurityGroupPermissions())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityGroupsPermissions(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupsUUIDs() As String, ByVal securityProfilesUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The IAsyncResult must later go to
        ' EndGetSecurityGroupsPermissions to obtain the result, and callback, if given, runs when
        ' the reply is ready.
        Return Me.BeginInvoke("GetSecurityGroupsPermissions", New Object() {sessionId, securityClassType, securityGroupsUUIDs, securityProfilesUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityGroupsPermissions(ByVal asyncResult As System.IAsyncResult) As GetSecurityGroupPermissions()
        ' EndInvoke waits if the call is still running. It rethrows any fault or transport error
        ' captured during the call, so exceptions surface here rather than in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking form: element 0 is the deserialized return array, which
        ' may be Nothing.
        Return CType(results(0),GetSecurityGroupPermissions())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityGroupsPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupsUUIDs() As String, ByVal securityProfilesUUIDs() As String)
        ' With Nothing as userState, CancelAsync cannot single out this call, and the completion
        ' event carries no state to tell it apart from other concurrent calls.
        Me.GetSecurityGroupsPermissionsAsync(sessionId, securityClassType, securityGroupsUUIDs, securityProfilesUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityGroupsPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupsUUIDs() As String, ByVal securityProfilesUUIDs() As String, ByVal userState As Object)
        ' Lazily creates this operation's own completion delegate, kept separate from the other
        ' operations' so each completion is routed to its own handler.
        If (Me.GetSecurityGroupsPermissionsOperationCompleted Is Nothing) Then
            Me.GetSecurityGroupsPermissionsOperationCompleted = AddressOf Me.OnGetSecurityGroupsPermissionsOperationCompleted
        End If
        ' The array mirrors the blocking method's parameter order: session, class type, group
        ' UUIDs, profile UUIDs. Both UUID lists are String arrays, so swapping them would not fail
        ' but would silently send the groups as profiles.
        Me.InvokeAsync("GetSecurityGroupsPermissions", New Object() {sessionId, securityClassType, securityGroupsUUIDs, securityProfilesUUIDs}, Me.GetSecurityGroupsPermissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityGroupsPermissionsOperationCompleted(ByVal arg As Object)
        ' Skips building the typed arguments when no handler is subscribed. RaiseEvent would do
        ' nothing in that case anyway.
        If (Not (Me.GetSecurityGroupsPermissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments receive the raw Results array rather than an unpacked
            ' value, along with the error, cancellation flag and state.
            RaiseEvent GetSecurityGroupsPermissionsCompleted(Me, New GetSecurityGroupsPermissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityGroupsPermissions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityGroupsUUIDs() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityGroupPermissionsArray", IsNullable:=false)> ByVal securityGroupPermissionsArray() As SetSecurityGroupPermissions)
        ' The operation has no return value, so Invoke's result array is discarded and success is
        ' signalled only by the absence of an exception. Because array items are declared
        ' non-nullable, Nothing entries inside securityGroupPermissionsArray are skipped on
        ' serialization, while a Nothing array itself is sent as a nil element.
        Me.Invoke("SetSecurityGroupsPermissions", New Object() {sessionId, securityClassType, securityGroupsUUIDs, securityGroupPermissionsArray})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityGroupsPermissions(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupsUUIDs() As String, ByVal securityGroupPermissionsArray() As SetSecurityGroupPermissions, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order must match SetSecurityGroupsPermissions exactly, since the base class
        ' serializes using that method's parameter list and attributes.
        Return Me.BeginInvoke("SetSecurityGroupsPermissions", New Object() {sessionId, securityClassType, securityGroupsUUIDs, securityGroupPermissionsArray}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityGroupsPermissions(ByVal asyncResult As System.IAsyncResult)
        ' Called only for its effect: it completes the call and rethrows any error captured during
        ' it. There is no value to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityGroupsPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupsUUIDs() As String, ByVal securityGroupPermissionsArray() As SetSecurityGroupPermissions)
        ' Forwards to the overload below with no userState, which has the cancellation limits
        ' described for the other parameterless-state overloads.
        Me.SetSecurityGroupsPermissionsAsync(sessionId, securityClassType, securityGroupsUUIDs, securityGroupPermissionsArray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityGroupsPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupsUUIDs() As String, ByVal securityGroupPermissionsArray() As SetSecurityGroupPermissions, ByVal userState As Object)
        If (Me.SetSecurityGroupsPermissionsOperationCompleted Is Nothing) Then
            Me.SetSecurityGroupsPermissionsOperationCompleted = AddressOf Me.OnSetSecurityGroupsPermissionsOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking form, so request
        ' serialization is identical and only the completion path differs.
        Me.InvokeAsync("SetSecurityGroupsPermissions", New Object() {sessionId, securityClassType, securityGroupsUUIDs, securityGroupPermissionsArray}, Me.SetSecurityGroupsPermissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityGroupsPermissionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSecurityGroupsPermissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no return value, plain AsyncCompletedEventArgs is sufficient, and
            ' invokeArgs.Results is not passed on.
            RaiseEvent SetSecurityGroupsPermissionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityGroupPermissionsForAllSecurityProfiles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityGroupUUID As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSecurityGroupPermissions", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityGroupPermissionsPropertiesArray", IsNullable:=false)> SecurityGroupPermissionsForAllSecurityProfiles()
        ' sessionId and securityGroupUUID are single nullable elements. Passing Nothing sends an
        ' explicit nil element, and the service decides how to treat it.
        Dim results() As Object = Me.Invoke("GetSecurityGroupPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType, securityGroupUUID})
        ' A nil reply gives Nothing. A response array element with no
        ' securityGroupPermissionsPropertiesArray children deserializes to a zero-length array.
        Return CType(results(0),SecurityGroupPermissionsForAllSecurityProfiles())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityGroupPermissionsForAllSecurityProfiles(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupUUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments as the blocking call. The returned IAsyncResult is the only handle
        ' for collecting the result later.
        Return Me.BeginInvoke("GetSecurityGroupPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType, securityGroupUUID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityGroupPermissionsForAllSecurityProfiles(ByVal asyncResult As System.IAsyncResult) As SecurityGroupPermissionsForAllSecurityProfiles()
        ' Rethrows here any error that occurred while the Begin call was in flight.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityGroupPermissionsForAllSecurityProfiles())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityGroupPermissionsForAllSecurityProfilesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupUUID As String)
        ' No userState is attached, so concurrent calls of this operation cannot be told apart in
        ' the completion event.
        Me.GetSecurityGroupPermissionsForAllSecurityProfilesAsync(sessionId, securityClassType, securityGroupUUID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityGroupPermissionsForAllSecurityProfilesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityGroupUUID As String, ByVal userState As Object)
        If (Me.GetSecurityGroupPermissionsForAllSecurityProfilesOperationCompleted Is Nothing) Then
            ' Assigned only once. Later calls reuse the same delegate, so all completions for this
            ' operation run through the handler below.
            Me.GetSecurityGroupPermissionsForAllSecurityProfilesOperationCompleted = AddressOf Me.OnGetSecurityGroupPermissionsForAllSecurityProfilesOperationCompleted
        End If
        ' Returns before the reply arrives. The result is delivered only through the
        ' GetSecurityGroupPermissionsForAllSecurityProfilesCompleted event.
        Me.InvokeAsync("GetSecurityGroupPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType, securityGroupUUID}, Me.GetSecurityGroupPermissionsForAllSecurityProfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityGroupPermissionsForAllSecurityProfilesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply and any error are discarded.
        If (Not (Me.GetSecurityGroupPermissionsForAllSecurityProfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw Results array. When Error is set or Cancelled is true, it holds no
            ' usable reply.
            RaiseEvent GetSecurityGroupPermissionsForAllSecurityProfilesCompleted(Me, New GetSecurityGroupPermissionsForAllSecurityProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityObjectPermissions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityObjectUUIDs() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileUUIDs() As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfGetSecurityObjectsPermissions", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityObjectPermissionsArray", IsNullable:=false)> GetSecurityObjectsPermissions()
        ' Takes a list of object UUIDs and a list of profile UUIDs, each serialized as
        ' stringElements items. An empty array sends an empty wrapper element, while Nothing sends
        ' a nil one, so the two are distinguishable on the wire.
        Dim results() As Object = Me.Invoke("GetSecurityObjectPermissions", New Object() {sessionId, securityClassType, securityObjectUUIDs, securityProfileUUIDs})
        ' Element 0 is the deserialized array of object permission entries, or Nothing if the
        ' service replied nil.
        Return CType(results(0),GetSecurityObjectsPermissions())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityObjectPermissions(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal securityProfileUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request is serialized exactly as in the blocking form, using that method's attribute
        ' metadata.
        Return Me.BeginInvoke("GetSecurityObjectPermissions", New Object() {sessionId, securityClassType, securityObjectUUIDs, securityProfileUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityObjectPermissions(ByVal asyncResult As System.IAsyncResult) As GetSecurityObjectsPermissions()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Must be given the IAsyncResult from BeginGetSecurityObjectPermissions. EndInvoke
        ' rethrows any error the call produced.
        Return CType(results(0),GetSecurityObjectsPermissions())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal securityProfileUUIDs() As String)
        ' Delegates with Nothing as userState, so the completion event carries no caller state.
        Me.GetSecurityObjectPermissionsAsync(sessionId, securityClassType, securityObjectUUIDs, securityProfileUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal securityProfileUUIDs() As String, ByVal userState As Object)
        If (Me.GetSecurityObjectPermissionsOperationCompleted Is Nothing) Then
            ' Lazily creates this operation's completion delegate on the first Async call.
            Me.GetSecurityObjectPermissionsOperationCompleted = AddressOf Me.OnGetSecurityObjectPermissionsOperationCompleted
        End If
        ' As with the group variant, the object and profile UUID arrays are both String arrays, so
        ' passing them in the wrong order goes undetected.
        Me.InvokeAsync("GetSecurityObjectPermissions", New Object() {sessionId, securityClassType, securityObjectUUIDs, securityProfileUUIDs}, Me.GetSecurityObjectPermissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityObjectPermissionsOperationCompleted(ByVal arg As Object)
        ' A missing handler means completion, including failures, goes unobserved.
        If (Not (Me.GetSecurityObjectPermissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Repackages the base class result into the operation-specific event arguments,
            ' keeping the caller's userState.
            RaiseEvent GetSecurityObjectPermissionsCompleted(Me, New GetSecurityObjectPermissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityObjectsPermissions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityObjectsUUIDs() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityObjectPermissionsArray", IsNullable:=false)> ByVal securityObjectPermissionsArray() As SetSecurityObjectPermissions)
        ' The object UUIDs and securityObjectPermissionsArray are sent as two separate arrays.
        ' Nothing entries inside the permissions array are skipped because its items are declared
        ' non-nullable, so the sent count can be smaller than the array length.
        Me.Invoke("SetSecurityObjectsPermissions", New Object() {sessionId, securityClassType, securityObjectsUUIDs, securityObjectPermissionsArray})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityObjectsPermissions(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectsUUIDs() As String, ByVal securityObjectPermissionsArray() As SetSecurityObjectPermissions, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match SetSecurityObjectsPermissions, whose attributes control
        ' how the arrays are named on the wire.
        Return Me.BeginInvoke("SetSecurityObjectsPermissions", New Object() {sessionId, securityClassType, securityObjectsUUIDs, securityObjectPermissionsArray}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityObjectsPermissions(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and surfaces any fault. There is no result to unpack.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityObjectsPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectsUUIDs() As String, ByVal securityObjectPermissionsArray() As SetSecurityObjectPermissions)
        ' Forwards to the overload below without a userState.
        Me.SetSecurityObjectsPermissionsAsync(sessionId, securityClassType, securityObjectsUUIDs, securityObjectPermissionsArray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityObjectsPermissionsAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectsUUIDs() As String, ByVal securityObjectPermissionsArray() As SetSecurityObjectPermissions, ByVal userState As Object)
        If (Me.SetSecurityObjectsPermissionsOperationCompleted Is Nothing) Then
            Me.SetSecurityObjectsPermissionsOperationCompleted = AddressOf Me.OnSetSecurityObjectsPermissionsOperationCompleted
        End If
        ' Fire-and-forget unless a handler is attached to SetSecurityObjectsPermissionsCompleted.
        ' That event is the only place a failure of this call becomes visible.
        Me.InvokeAsync("SetSecurityObjectsPermissions", New Object() {sessionId, securityClassType, securityObjectsUUIDs, securityObjectPermissionsArray}, Me.SetSecurityObjectsPermissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityObjectsPermissionsOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nobody is subscribed.
        If (Not (Me.SetSecurityObjectsPermissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results exist for this operation, so only error, cancellation and state are
            ' passed on.
            RaiseEvent SetSecurityObjectsPermissionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityObjectPermissionsForAllSecurityProfiles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityObjectUUID As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSecurityObjectPermissions", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityObjectPermissionsArray", IsNullable:=false)> SecurityObjectPermissionsForAllSecurityProfiles()
        ' Both string arguments are nullable elements. Nothing for securityObjectUUID reaches the
        ' service as nil rather than an empty string.
        Dim results() As Object = Me.Invoke("GetSecurityObjectPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType, securityObjectUUID})
        ' The reply's securityObjectPermissionsArray items become the returned array. A nil reply
        ' produces Nothing.
        Return CType(results(0),SecurityObjectPermissionsForAllSecurityProfiles())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityObjectPermissionsForAllSecurityProfiles(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the same three-argument request without blocking.
        Return Me.BeginInvoke("GetSecurityObjectPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType, securityObjectUUID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityObjectPermissionsForAllSecurityProfiles(ByVal asyncResult As System.IAsyncResult) As SecurityObjectPermissionsForAllSecurityProfiles()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Waits for and unpacks the reply exactly like the blocking form, rethrowing any captured
        ' error.
        Return CType(results(0),SecurityObjectPermissionsForAllSecurityProfiles())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectPermissionsForAllSecurityProfilesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUID As String)
        ' With no userState, CancelAsync cannot target this call.
        Me.GetSecurityObjectPermissionsForAllSecurityProfilesAsync(sessionId, securityClassType, securityObjectUUID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectPermissionsForAllSecurityProfilesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUID As String, ByVal userState As Object)
        If (Me.GetSecurityObjectPermissionsForAllSecurityProfilesOperationCompleted Is Nothing) Then
            Me.GetSecurityObjectPermissionsForAllSecurityProfilesOperationCompleted = AddressOf Me.OnGetSecurityObjectPermissionsForAllSecurityProfilesOperationCompleted
        End If
        ' Returns immediately. The reply arrives through
        ' GetSecurityObjectPermissionsForAllSecurityProfilesCompleted.
        Me.InvokeAsync("GetSecurityObjectPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType, securityObjectUUID}, Me.GetSecurityObjectPermissionsForAllSecurityProfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityObjectPermissionsForAllSecurityProfilesOperationCompleted(ByVal arg As Object)
        ' Unhandled completions are dropped.
        If (Not (Me.GetSecurityObjectPermissionsForAllSecurityProfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results through unconverted, together with error, cancellation and state.
            RaiseEvent GetSecurityObjectPermissionsForAllSecurityProfilesCompleted(Me, New GetSecurityObjectPermissionsForAllSecurityProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetUnitGroup2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupUUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupProperties As SetUnitGroupProperties2)
        ' unitGroupProperties is serialized as one nested element. Being nullable, Nothing sends
        ' nil rather than an empty properties object, and no value comes back, so success is only
        ' the absence of an exception.
        Me.Invoke("SetUnitGroup2", New Object() {sessionId, unitGroupUUID, unitGroupProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetUnitGroup2(ByVal sessionId As String, ByVal unitGroupUUID As String, ByVal unitGroupProperties As SetUnitGroupProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order matches SetUnitGroup2, whose attributes drive serialization.
        Return Me.BeginInvoke("SetUnitGroup2", New Object() {sessionId, unitGroupUUID, unitGroupProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetUnitGroup2(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any error. There is nothing to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUnitGroup2Async(ByVal sessionId As String, ByVal unitGroupUUID As String, ByVal unitGroupProperties As SetUnitGroupProperties2)
        ' Delegates with Nothing as userState.
        Me.SetUnitGroup2Async(sessionId, unitGroupUUID, unitGroupProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUnitGroup2Async(ByVal sessionId As String, ByVal unitGroupUUID As String, ByVal unitGroupProperties As SetUnitGroupProperties2, ByVal userState As Object)
        If (Me.SetUnitGroup2OperationCompleted Is Nothing) Then
            Me.SetUnitGroup2OperationCompleted = AddressOf Me.OnSetUnitGroup2OperationCompleted
        End If
        ' Starts the update without blocking. The outcome is observable only through
        ' SetUnitGroup2Completed.
        Me.InvokeAsync("SetUnitGroup2", New Object() {sessionId, unitGroupUUID, unitGroupProperties}, Me.SetUnitGroup2OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetUnitGroup2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetUnitGroup2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other operations that return nothing, only error, cancellation and
            ' userState are reported.
            RaiseEvent SetUnitGroup2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
