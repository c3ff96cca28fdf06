' A SOAP client proxy that sends security-area configuration, lookup and profile-link operations
' to a web service. Operations come in several call styles: a blocking call, a Begin/End pair, and
' event-based Async overloads with a private completion handler. Every style passes the operation
' name and a positional argument array to the base class. The base class serializes the arguments
' as a wrapped literal document and decodes the reply into an object array, with the return value
' first and ByRef outputs after it. The Async path keeps per-operation state on the instance: a
' completion delegate created on first use and reused afterwards, and the event that delivers the
' outcome.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityAreaConfiguration(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaConfiguration As SecurityAreaConfiguration)
        ' The base Invoke finds this method's SOAP attributes by the name string, so the string
        ' must equal this method's name. The array order must follow the parameter order because
        ' arguments are mapped by position. Because IsNullable is true, a Nothing sessionId or
        ' configuration is sent as a nil element rather than omitted. A SOAP fault from the
        ' service surfaces here as a thrown SoapException.
        Me.Invoke("SetSecurityAreaConfiguration", New Object() {sessionId, securityAreaConfiguration})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityAreaConfiguration(ByVal sessionId As String, ByVal securityAreaConfiguration As SecurityAreaConfiguration, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once without waiting for the reply. The callback, if given, runs when the
        ' call finishes, and asyncState comes back as AsyncState on the returned IAsyncResult.
        Return Me.BeginInvoke("SetSecurityAreaConfiguration", New Object() {sessionId, securityAreaConfiguration}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityAreaConfiguration(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke blocks until the call started by the matching Begin has finished, and rethrows
        ' any failure from it. The result array is discarded because this operation returns
        ' nothing.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaConfigurationAsync(ByVal sessionId As String, ByVal securityAreaConfiguration As SecurityAreaConfiguration)
        ' Passes Nothing as userState, so handlers cannot tell overlapping calls of this operation
        ' apart by UserState.
        Me.SetSecurityAreaConfigurationAsync(sessionId, securityAreaConfiguration, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaConfigurationAsync(ByVal sessionId As String, ByVal securityAreaConfiguration As SecurityAreaConfiguration, ByVal userState As Object)
        ' The delegate is built on the first async call and then reused by every later call of
        ' this operation on the same instance.
        If (Me.SetSecurityAreaConfigurationOperationCompleted Is Nothing) Then
            Me.SetSecurityAreaConfigurationOperationCompleted = AddressOf Me.OnSetSecurityAreaConfigurationOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the call ends, it invokes the delegate through the
        ' synchronization context captured here, so a UI caller gets its handler on its own
        ' thread. The userState is also the key that CancelAsync uses to cancel this call.
        Me.InvokeAsync("SetSecurityAreaConfiguration", New Object() {sessionId, securityAreaConfiguration}, Me.SetSecurityAreaConfigurationOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityAreaConfigurationOperationCompleted(ByVal arg As Object)
        ' The compiler-made event field is Nothing when no handler is attached. In that case the
        ' outcome, including any error, is dropped and no event args are allocated.
        If (Not (Me.SetSecurityAreaConfigurationCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which carries the
            ' result array, the error, the cancel flag and the caller's state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error, Cancelled and UserState are forwarded because this operation has no
            ' results. Handlers must check Error before treating the call as successful.
            RaiseEvent SetSecurityAreaConfigurationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityAreaConfiguration(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityAreaArray", IsNullable:=false)> ByRef GetsecurityAreasReturn() As SecurityArea) As <System.Xml.Serialization.XmlElementAttribute("securityAreaSupport")> Boolean
        ' Only sessionId goes into the request. Whatever the caller holds in the ByRef array is
        ' never serialized and is overwritten below.
        Dim results() As Object = Me.Invoke("GetSecurityAreaConfiguration", New Object() {sessionId})
        ' The reply array puts the Boolean return, mapped to the securityAreaSupport element, at
        ' index 0 and the ByRef output at index 1. A nil array in the reply is allowed by the
        ' XmlArray setting and is passed through as Nothing.
        GetsecurityAreasReturn = CType(results(1),SecurityArea())
        ' CType unboxes the Boolean return value that Invoke placed at index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityAreaConfiguration(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This style has no ByRef parameter; the area array is only available later through
        ' EndGetSecurityAreaConfiguration.
        Return Me.BeginInvoke("GetSecurityAreaConfiguration", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityAreaConfiguration(ByVal asyncResult As System.IAsyncResult, ByRef GetsecurityAreasReturn() As SecurityArea) As Boolean
        ' Uses the same index layout as the blocking call. For example, a reply with
        ' securityAreaSupport true and two securityAreaArray items gives results(0) = True and a
        ' two-element results(1); the method returns True and stores the two areas in the ByRef
        ' argument.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        GetsecurityAreasReturn = CType(results(1),SecurityArea())
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaConfigurationAsync(ByVal sessionId As String)
        ' Delegates with a Nothing userState, so the completed event sees no caller state.
        Me.GetSecurityAreaConfigurationAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaConfigurationAsync(ByVal sessionId As String, ByVal userState As Object)
        ' Created on first use, like the other per-operation completion delegates, and reused for
        ' every later call.
        If (Me.GetSecurityAreaConfigurationOperationCompleted Is Nothing) Then
            Me.GetSecurityAreaConfigurationOperationCompleted = AddressOf Me.OnGetSecurityAreaConfigurationOperationCompleted
        End If
        ' Only the session id is sent; the area array arrives later through the completed event's
        ' results.
        Me.InvokeAsync("GetSecurityAreaConfiguration", New Object() {sessionId}, Me.GetSecurityAreaConfigurationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityAreaConfigurationOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is subscribed, so an unobserved reply is
        ' discarded.
        If (Not (Me.GetSecurityAreaConfigurationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, so handlers read the Boolean and the area
            ' array at the same positions (0 and 1) as the blocking call.
            RaiseEvent GetSecurityAreaConfigurationCompleted(Me, New GetSecurityAreaConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSecurityAreaConfigurationResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityAreaConfigurationByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaConfiguration As SecurityAreaConfigurationByName)
        ' ResponseElementName is set because the default wrapper name would be the method name
        ' plus Response, that is SetSecurityAreaConfigurationByNameResponse, while this
        ' operation's reply is wrapped in SetSecurityAreaConfigurationResponseByName. Without it
        ' the reply would not be recognized.
        Me.Invoke("SetSecurityAreaConfigurationByName", New Object() {sessionId, securityAreaConfiguration})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityAreaConfigurationByName(ByVal sessionId As String, ByVal securityAreaConfiguration As SecurityAreaConfigurationByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument layout as the blocking call. The name string must match the blocking
        ' method, because its attributes drive serialization of this call too.
        Return Me.BeginInvoke("SetSecurityAreaConfigurationByName", New Object() {sessionId, securityAreaConfiguration}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityAreaConfigurationByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the call; there is no result to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaConfigurationByNameAsync(ByVal sessionId As String, ByVal securityAreaConfiguration As SecurityAreaConfigurationByName)
        ' Uses a Nothing userState; see the four-argument overload for how the call completes.
        Me.SetSecurityAreaConfigurationByNameAsync(sessionId, securityAreaConfiguration, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaConfigurationByNameAsync(ByVal sessionId As String, ByVal securityAreaConfiguration As SecurityAreaConfigurationByName, ByVal userState As Object)
        ' Set once and then shared by later by-name set calls on this instance.
        If (Me.SetSecurityAreaConfigurationByNameOperationCompleted Is Nothing) Then
            Me.SetSecurityAreaConfigurationByNameOperationCompleted = AddressOf Me.OnSetSecurityAreaConfigurationByNameOperationCompleted
        End If
        ' The argument array must keep sessionId first and the configuration second, matching the
        ' blocking method's parameters.
        Me.InvokeAsync("SetSecurityAreaConfigurationByName", New Object() {sessionId, securityAreaConfiguration}, Me.SetSecurityAreaConfigurationByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityAreaConfigurationByNameOperationCompleted(ByVal arg As Object)
        ' An unobserved completion is dropped, errors included.
        If (Not (Me.SetSecurityAreaConfigurationByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results are forwarded because the operation returns nothing; success is signalled
            ' only by Error being Nothing and Cancelled being False.
            RaiseEvent SetSecurityAreaConfigurationByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSecurityAreaConfigurationResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityAreaConfigurationByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityAreaArray", IsNullable:=false)> ByRef GetsecurityAreasReturn() As SecurityAreaByName) As <System.Xml.Serialization.XmlElementAttribute("securityAreaSupport")> Boolean
        ' Works like GetSecurityAreaConfiguration but yields SecurityAreaByName items, and the
        ' reply is read from the GetSecurityAreaConfigurationResponseByName wrapper.
        Dim results() As Object = Me.Invoke("GetSecurityAreaConfigurationByName", New Object() {sessionId})
        ' Index 1 holds the ByRef output and index 0 the Boolean; swapping the indexes would make
        ' the casts fail at run time.
        GetsecurityAreasReturn = CType(results(1),SecurityAreaByName())
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityAreaConfigurationByName(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The area array for this call comes back only through
        ' EndGetSecurityAreaConfigurationByName.
        Return Me.BeginInvoke("GetSecurityAreaConfigurationByName", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityAreaConfigurationByName(ByVal asyncResult As System.IAsyncResult, ByRef GetsecurityAreasReturn() As SecurityAreaByName) As Boolean
        ' Mirrors the blocking by-name getter: the Boolean comes from index 0 and the array from
        ' index 1.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        GetsecurityAreasReturn = CType(results(1),SecurityAreaByName())
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaConfigurationByNameAsync(ByVal sessionId As String)
        ' Delegates with Nothing as userState.
        Me.GetSecurityAreaConfigurationByNameAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaConfigurationByNameAsync(ByVal sessionId As String, ByVal userState As Object)
        ' Lazily created and reused for every later call of this operation.
        If (Me.GetSecurityAreaConfigurationByNameOperationCompleted Is Nothing) Then
            Me.GetSecurityAreaConfigurationByNameOperationCompleted = AddressOf Me.OnGetSecurityAreaConfigurationByNameOperationCompleted
        End If
        ' Only the session id is serialized; the results reach handlers through the completed
        ' event.
        Me.InvokeAsync("GetSecurityAreaConfigurationByName", New Object() {sessionId}, Me.GetSecurityAreaConfigurationByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityAreaConfigurationByNameOperationCompleted(ByVal arg As Object)
        ' No handler means no event args and a silently discarded reply.
        If (Not (Me.GetSecurityAreaConfigurationByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw Results array, so handlers find the Boolean at 0 and the
            ' SecurityAreaByName array at 1.
            RaiseEvent GetSecurityAreaConfigurationByNameCompleted(Me, New GetSecurityAreaConfigurationByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityObjectsSecurityAreaLinkages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityObjectUUIDs() As String) As <System.Xml.Serialization.XmlArrayAttribute("GetSecurityObjectsSecurityAreaLinkagesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityObjectsSecurityAreaProperties", IsNullable:=false)> SecurityObjectsSecurityAreaProperties()
        ' Each UUID is written as a stringElements element inside the array, and a Nothing array
        ' is sent as nil. With no ByRef parameters, the reply carries only the return value at
        ' index 0.
        Dim results() As Object = Me.Invoke("GetSecurityObjectsSecurityAreaLinkages", New Object() {sessionId, securityClassType, securityObjectUUIDs})
        ' The return array is read from the GetSecurityObjectsSecurityAreaLinkagesReturn element,
        ' with one securityObjectsSecurityAreaProperties item per entry.
        Return CType(results(0),SecurityObjectsSecurityAreaProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityObjectsSecurityAreaLinkages(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order sessionId, class type, UUIDs must match the blocking method's parameter
        ' list.
        Return Me.BeginInvoke("GetSecurityObjectsSecurityAreaLinkages", New Object() {sessionId, securityClassType, securityObjectUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityObjectsSecurityAreaLinkages(ByVal asyncResult As System.IAsyncResult) As SecurityObjectsSecurityAreaProperties()
        ' EndInvoke rethrows any failure; otherwise index 0 holds the properties array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityObjectsSecurityAreaProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectsSecurityAreaLinkagesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String)
        ' Delegates with a Nothing userState.
        Me.GetSecurityObjectsSecurityAreaLinkagesAsync(sessionId, securityClassType, securityObjectUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectsSecurityAreaLinkagesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal userState As Object)
        ' Built once per instance and reused by later calls.
        If (Me.GetSecurityObjectsSecurityAreaLinkagesOperationCompleted Is Nothing) Then
            Me.GetSecurityObjectsSecurityAreaLinkagesOperationCompleted = AddressOf Me.OnGetSecurityObjectsSecurityAreaLinkagesOperationCompleted
        End If
        ' The UUID array is serialized when the request is sent, so edits to it made while the
        ' call is still pending may or may not be included.
        Me.InvokeAsync("GetSecurityObjectsSecurityAreaLinkages", New Object() {sessionId, securityClassType, securityObjectUUIDs}, Me.GetSecurityObjectsSecurityAreaLinkagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityObjectsSecurityAreaLinkagesOperationCompleted(ByVal arg As Object)
        ' An unobserved completion is discarded.
        If (Not (Me.GetSecurityObjectsSecurityAreaLinkagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the full Results array; the properties array is at index 0.
            RaiseEvent GetSecurityObjectsSecurityAreaLinkagesCompleted(Me, New GetSecurityObjectsSecurityAreaLinkagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSecurityAreasToSecurityProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileUUID As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityAreasUUIDs() As String)
        ' There is no return value, so a call that completes without throwing is the only sign of
        ' success. Each area UUID is written as a stringElements element.
        Me.Invoke("LinkSecurityAreasToSecurityProfile", New Object() {sessionId, securityProfileUUID, securityAreasUUIDs})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSecurityAreasToSecurityProfile(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal securityAreasUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once; EndLinkSecurityAreasToSecurityProfile must later be called with the
        ' returned IAsyncResult to see any failure.
        Return Me.BeginInvoke("LinkSecurityAreasToSecurityProfile", New Object() {sessionId, securityProfileUUID, securityAreasUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSecurityAreasToSecurityProfile(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows a failure of the link call; nothing is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityAreasToSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal securityAreasUUIDs() As String)
        ' Delegates with Nothing as userState.
        Me.LinkSecurityAreasToSecurityProfileAsync(sessionId, securityProfileUUID, securityAreasUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityAreasToSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal securityAreasUUIDs() As String, ByVal userState As Object)
        ' Created on first use and shared by later link calls on this instance.
        If (Me.LinkSecurityAreasToSecurityProfileOperationCompleted Is Nothing) Then
            Me.LinkSecurityAreasToSecurityProfileOperationCompleted = AddressOf Me.OnLinkSecurityAreasToSecurityProfileOperationCompleted
        End If
        ' The argument order is session, profile UUID, then area UUIDs, matching the blocking
        ' method.
        Me.InvokeAsync("LinkSecurityAreasToSecurityProfile", New Object() {sessionId, securityProfileUUID, securityAreasUUIDs}, Me.LinkSecurityAreasToSecurityProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkSecurityAreasToSecurityProfileOperationCompleted(ByVal arg As Object)
        ' The outcome is dropped when nobody has subscribed.
        If (Not (Me.LinkSecurityAreasToSecurityProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get only Error, Cancelled and UserState, because there are no results.
            RaiseEvent LinkSecurityAreasToSecurityProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSecurityAreasFromSecurityProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileUUID As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityAreasUUIDs() As String)
        ' Uses the same argument layout as the link operation, so only this name string picks the
        ' direction. A wrong name would carry out the opposite change without any type error.
        Me.Invoke("UnlinkSecurityAreasFromSecurityProfile", New Object() {sessionId, securityProfileUUID, securityAreasUUIDs})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSecurityAreasFromSecurityProfile(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal securityAreasUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name here must match the blocking unlink method for the same reason.
        Return Me.BeginInvoke("UnlinkSecurityAreasFromSecurityProfile", New Object() {sessionId, securityProfileUUID, securityAreasUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSecurityAreasFromSecurityProfile(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows a failure; an unlink that completes without throwing has no other result.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSecurityAreasFromSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal securityAreasUUIDs() As String)
        ' Delegates with a Nothing userState.
        Me.UnlinkSecurityAreasFromSecurityProfileAsync(sessionId, securityProfileUUID, securityAreasUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSecurityAreasFromSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal securityAreasUUIDs() As String, ByVal userState As Object)
        ' Lazily set and reused like the other completion delegates.
        If (Me.UnlinkSecurityAreasFromSecurityProfileOperationCompleted Is Nothing) Then
            Me.UnlinkSecurityAreasFromSecurityProfileOperationCompleted = AddressOf Me.OnUnlinkSecurityAreasFromSecurityProfileOperationCompleted
        End If
        ' The profile UUID and area UUIDs are sent in the same positions as in the blocking call.
        Me.InvokeAsync("UnlinkSecurityAreasFromSecurityProfile", New Object() {sessionId, securityProfileUUID, securityAreasUUIDs}, Me.UnlinkSecurityAreasFromSecurityProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkSecurityAreasFromSecurityProfileOperationCompleted(ByVal arg As Object)
        ' With no subscriber the completion is ignored.
        If (Not (Me.UnlinkSecurityAreasFromSecurityProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results to forward, so only error, cancel and state reach the handler.
            RaiseEvent UnlinkSecurityAreasFromSecurityProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="LinkSecurityAreasToSecurityProfileResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSecurityAreasToSecurityProfileByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityAreasNames() As String)
        ' Identifies the profile and areas by name instead of by UUID. The reply is read from the
        ' LinkSecurityAreasToSecurityProfileResponseByName wrapper rather than the default
        ' LinkSecurityAreasToSecurityProfileByNameResponse.
        Me.Invoke("LinkSecurityAreasToSecurityProfileByName", New Object() {sessionId, securityProfileName, securityAreasNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSecurityAreasToSecurityProfileByName(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityAreasNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order session, profile name, area names must match the blocking by-name link
        ' method.
        Return Me.BeginInvoke("LinkSecurityAreasToSecurityProfileByName", New Object() {sessionId, securityProfileName, securityAreasNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSecurityAreasToSecurityProfileByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the by-name link.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityAreasToSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityAreasNames() As String)
        ' Delegates with Nothing as userState.
        Me.LinkSecurityAreasToSecurityProfileByNameAsync(sessionId, securityProfileName, securityAreasNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityAreasToSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityAreasNames() As String, ByVal userState As Object)
        ' Set on first use and reused by later by-name link calls.
        If (Me.LinkSecurityAreasToSecurityProfileByNameOperationCompleted Is Nothing) Then
            Me.LinkSecurityAreasToSecurityProfileByNameOperationCompleted = AddressOf Me.OnLinkSecurityAreasToSecurityProfileByNameOperationCompleted
        End If
        ' The names are serialized when the request is sent, each as a stringElements element.
        Me.InvokeAsync("LinkSecurityAreasToSecurityProfileByName", New Object() {sessionId, securityProfileName, securityAreasNames}, Me.LinkSecurityAreasToSecurityProfileByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkSecurityAreasToSecurityProfileByNameOperationCompleted(ByVal arg As Object)
        ' An unobserved completion, including an error, is discarded.
        If (Not (Me.LinkSecurityAreasToSecurityProfileByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the completion status is forwarded; the operation returns nothing.
            RaiseEvent LinkSecurityAreasToSecurityProfileByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnlinkSecurityAreasFromSecurityProfileResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSecurityAreasFromSecurityProfileByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityAreasNames() As String)
        ' Same argument layout as the by-name link, so the operation name alone decides whether
        ' areas are removed or added. The reply wrapper is
        ' UnlinkSecurityAreasFromSecurityProfileResponseByName.
        Me.Invoke("UnlinkSecurityAreasFromSecurityProfileByName", New Object() {sessionId, securityProfileName, securityAreasNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSecurityAreasFromSecurityProfileByName(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityAreasNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the by-name unlink; EndUnlinkSecurityAreasFromSecurityProfileByName reports its
        ' outcome.
        Return Me.BeginInvoke("UnlinkSecurityAreasFromSecurityProfileByName", New Object() {sessionId, securityProfileName, securityAreasNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSecurityAreasFromSecurityProfileByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows a failure of the by-name unlink; there is no result.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSecurityAreasFromSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityAreasNames() As String)
        ' Forwards to the overload that also takes a userState, passing Nothing, so completion
        ' handlers see no caller state.
        Me.UnlinkSecurityAreasFromSecurityProfileByNameAsync(sessionId, securityProfileName, securityAreasNames, Nothing)
    End Sub
    
End Class
