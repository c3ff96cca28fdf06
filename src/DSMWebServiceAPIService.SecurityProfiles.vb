' Client-side SOAP proxy calls that create, read, update, delete and list security profiles on a
' remote service, each sending a sessionId as its first argument. Most operations come in three
' forms that share one wire format: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async pair that goes through InvokeAsync. The
' Async form uses a cached completion delegate whose handler raises a matching Completed event.
' Listing keeps state on the server: OpenSecurityProfileList returns a handle and a total, and
' GetSecurityProfiles and CloseSecurityProfileList take a Long listHandle.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion handler for the event-based permissions-string call. The base class delivers its
    ''' InvokeCompletedEventArgs typed as Object, so it is cast back before its fields are copied
    ''' into the typed event args.
    ''' </summary>
    Private Sub OnGetSecurityObjectPermissionsStringOperationCompleted(ByVal arg As Object)
        ' GetSecurityObjectPermissionsStringCompletedEvent is the backing delegate Visual Basic
        ' creates for the event. It is Nothing while no handler is attached, and in that case the
        ' completion, including any error it carries, is dropped without notice.
        If (Not (Me.GetSecurityObjectPermissionsStringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed whole so the typed args can expose the returned value. Subscribers
            ' should inspect Error and Cancelled before relying on it.
            RaiseEvent GetSecurityObjectPermissionsStringCompleted(Me, New GetSecurityObjectPermissionsStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ResponseElementName overrides the default response wrapper name, which would be the method
    ''' name followed by Response. Without it, a reply wrapped as
    ''' DeleteSecurityProfilesResponseByName would not be recognised.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteSecurityProfilesResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSecurityProfilesByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileNames() As String)
        ' Because the array is nillable, Nothing is sent as a nil element and an empty array as an
        ' empty wrapper, with each name written as a stringElements item. No value comes back, so
        ' success means only that no exception, such as a SoapException for a server fault, was
        ' thrown.
        Me.Invoke("DeleteSecurityProfilesByName", New Object() {sessionId, securityProfileNames})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback runs when the reply arrives, and
    ''' asyncState is exposed on the returned IAsyncResult. Call EndDeleteSecurityProfilesByName
    ''' exactly once to observe any failure.
    ''' </summary>
    Public Function BeginDeleteSecurityProfilesByName(ByVal sessionId As String, ByVal securityProfileNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSecurityProfilesByName", New Object() {sessionId, securityProfileNames}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits if the call is still running, then rethrows any fault. The IAsyncResult must
    ''' be the one returned by the matching Begin call on this same proxy.
    ''' </summary>
    Public Sub EndDeleteSecurityProfilesByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState. Calls started this way may overlap, but they cannot be told
    ''' apart in the Completed event or cancelled one by one through CancelAsync.
    ''' </summary>
    Public Overloads Sub DeleteSecurityProfilesByNameAsync(ByVal sessionId As String, ByVal securityProfileNames() As String)
        Me.DeleteSecurityProfilesByNameAsync(sessionId, securityProfileNames, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSecurityProfilesByNameAsync(ByVal sessionId As String, ByVal securityProfileNames() As String, ByVal userState As Object)
        ' The completion delegate is created on first use and cached in a field, so later calls
        ' reuse the same instance instead of allocating a new one.
        If (Me.DeleteSecurityProfilesByNameOperationCompleted Is Nothing) Then
            Me.DeleteSecurityProfilesByNameOperationCompleted = AddressOf Me.OnDeleteSecurityProfilesByNameOperationCompleted
        End If
        ' InvokeAsync returns immediately. A non-Nothing userState must differ from that of every
        ' call still pending on this proxy, or the base class throws; the same value can later be
        ' passed to CancelAsync.
        Me.InvokeAsync("DeleteSecurityProfilesByName", New Object() {sessionId, securityProfileNames}, Me.DeleteSecurityProfilesByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSecurityProfilesByNameOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler is attached; otherwise the outcome, including a
        ' fault, is discarded.
        If (Not (Me.DeleteSecurityProfilesByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns no value, so plain AsyncCompletedEventArgs is enough and
            ' invokeArgs.Results is ignored.
            RaiseEvent DeleteSecurityProfilesByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Under the wrapped style, each parameter name becomes the name of its request element.
    ''' Renaming securityProfilePropertiesRequried, spelled as it stands, would therefore change
    ''' what the service receives. The response wrapper is renamed here in the same way as for the
    ''' other by-name calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSecurityProfileResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityProfileByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfilePropertiesRequried As SecurityProfilePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("securityProfileProperties", IsNullable:=true)> SecurityProfileProperties
        ' The wrapped reply yields a single value, the securityProfileProperties element, at index
        ' 0. A nil element arrives as Nothing, and CType passes Nothing through rather than
        ' failing.
        Dim results() As Object = Me.Invoke("GetSecurityProfileByName", New Object() {sessionId, securityProfileName, securityProfilePropertiesRequried})
        Return CType(results(0),SecurityProfileProperties)
    End Function
    
    ''' <summary>
    ''' Sends the same three inputs as the blocking call. The typed profile is retrieved later from
    ''' EndGetSecurityProfileByName, not from the IAsyncResult.
    ''' </summary>
    Public Function BeginGetSecurityProfileByName(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityProfilePropertiesRequried As SecurityProfilePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSecurityProfileByName", New Object() {sessionId, securityProfileName, securityProfilePropertiesRequried}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Applies the same index-0 extraction as the blocking call, after EndInvoke has rethrown any
    ''' fault.
    ''' </summary>
    Public Function EndGetSecurityProfileByName(ByVal asyncResult As System.IAsyncResult) As SecurityProfileProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityProfileProperties)
    End Function
    
    ''' <summary>
    ''' Passes a Nothing userState to the full overload, which allows overlapping calls but gives up
    ''' individual cancellation.
    ''' </summary>
    Public Overloads Sub GetSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityProfilePropertiesRequried As SecurityProfilePropertiesRequired)
        Me.GetSecurityProfileByNameAsync(sessionId, securityProfileName, securityProfilePropertiesRequried, Nothing)
    End Sub
    
    Public Overloads Sub GetSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityProfilePropertiesRequried As SecurityProfilePropertiesRequired, ByVal userState As Object)
        ' Lazily builds and caches the completion delegate, as the other Async overloads do.
        If (Me.GetSecurityProfileByNameOperationCompleted Is Nothing) Then
            Me.GetSecurityProfileByNameOperationCompleted = AddressOf Me.OnGetSecurityProfileByNameOperationCompleted
        End If
        Me.InvokeAsync("GetSecurityProfileByName", New Object() {sessionId, securityProfileName, securityProfilePropertiesRequried}, Me.GetSecurityProfileByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityProfileByNameOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing delegate, so with no subscriber the completion is ignored.
        If (Not (Me.GetSecurityProfileByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetSecurityProfileByNameCompletedEventArgs receives the raw Results array and
            ' exposes the profile found at index 0.
            RaiseEvent GetSecurityProfileByNameCompleted(Me, New GetSecurityProfileByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a SetSecurityProfileProperties value, a separate type from the
    ''' SecurityProfileProperties that the Get methods return. The target profile is chosen by name,
    ''' and the response wrapper is renamed to SetSecurityProfileResponseByName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSecurityProfileResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityProfileByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSecurityProfileProperties As SetSecurityProfileProperties)
        ' Sends name and change set together. Nothing is returned, so a failure surfaces only as
        ' an exception from Invoke.
        Me.Invoke("SetSecurityProfileByName", New Object() {sessionId, securityProfileName, setSecurityProfileProperties})
    End Sub
    
    ''' <summary>
    ''' Starts the update without blocking. Pair it with EndSetSecurityProfileByName to surface any
    ''' fault.
    ''' </summary>
    Public Function BeginSetSecurityProfileByName(ByVal sessionId As String, ByVal securityProfileName As String, ByVal setSecurityProfileProperties As SetSecurityProfileProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSecurityProfileByName", New Object() {sessionId, securityProfileName, setSecurityProfileProperties}, callback, asyncState)
    End Function
    
    Public Sub EndSetSecurityProfileByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Uses a Nothing userState, so overlapping updates cannot be cancelled individually.
    ''' </summary>
    Public Overloads Sub SetSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal setSecurityProfileProperties As SetSecurityProfileProperties)
        Me.SetSecurityProfileByNameAsync(sessionId, securityProfileName, setSecurityProfileProperties, Nothing)
    End Sub
    
    Public Overloads Sub SetSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal setSecurityProfileProperties As SetSecurityProfileProperties, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it for every later call.
        If (Me.SetSecurityProfileByNameOperationCompleted Is Nothing) Then
            Me.SetSecurityProfileByNameOperationCompleted = AddressOf Me.OnSetSecurityProfileByNameOperationCompleted
        End If
        Me.InvokeAsync("SetSecurityProfileByName", New Object() {sessionId, securityProfileName, setSecurityProfileProperties}, Me.SetSecurityProfileByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityProfileByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSecurityProfileByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The update returns no value, so only Error, Cancelled and UserState are forwarded.
            RaiseEvent SetSecurityProfileByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No ResponseElementName is given, so the reply is expected under the default wrapper name,
    ''' the method name followed by Response. The new identifier is read from the
    ''' securityProfileUUID element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSecurityProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSecurityProfileProperties As CreateSecurityProfileProperties) As <System.Xml.Serialization.XmlElementAttribute("securityProfileUUID", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("CreateSecurityProfile", New Object() {sessionId, createSecurityProfileProperties})
        ' Yields the new profile's identifier as a String, or Nothing if the element is nil.
        ' DeleteSecurityProfiles and GetSecurityProfile accept String identifiers of the same
        ' kind.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin half of the create call. The identifier becomes available only through
    ''' EndCreateSecurityProfile.
    ''' </summary>
    Public Function BeginCreateSecurityProfile(ByVal sessionId As String, ByVal createSecurityProfileProperties As CreateSecurityProfileProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSecurityProfile", New Object() {sessionId, createSecurityProfileProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unwraps index 0 as a String after EndInvoke has rethrown any server fault.
    ''' </summary>
    Public Function EndCreateSecurityProfile(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CreateSecurityProfileAsync(ByVal sessionId As String, ByVal createSecurityProfileProperties As CreateSecurityProfileProperties)
        Me.CreateSecurityProfileAsync(sessionId, createSecurityProfileProperties, Nothing)
    End Sub
    
    Public Overloads Sub CreateSecurityProfileAsync(ByVal sessionId As String, ByVal createSecurityProfileProperties As CreateSecurityProfileProperties, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.CreateSecurityProfileOperationCompleted Is Nothing) Then
            Me.CreateSecurityProfileOperationCompleted = AddressOf Me.OnCreateSecurityProfileOperationCompleted
        End If
        Me.InvokeAsync("CreateSecurityProfile", New Object() {sessionId, createSecurityProfileProperties}, Me.CreateSecurityProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSecurityProfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSecurityProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CreateSecurityProfileCompletedEventArgs receives the full Results array, from which
            ' it exposes the identifier.
            RaiseEvent CreateSecurityProfileCompleted(Me, New CreateSecurityProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Deletes by identifier rather than by name. The identifier array is serialized like the name
    ''' array in DeleteSecurityProfilesByName, as stringElements items inside a nillable wrapper.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSecurityProfiles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileUUIDs() As String)
        ' Sends every identifier in one request, so the service sees the whole set in a single
        ' call and no value comes back.
        Me.Invoke("DeleteSecurityProfiles", New Object() {sessionId, securityProfileUUIDs})
    End Sub
    
    ''' <summary>
    ''' Non-blocking delete by identifiers. Use EndDeleteSecurityProfiles to observe the outcome.
    ''' </summary>
    Public Function BeginDeleteSecurityProfiles(ByVal sessionId As String, ByVal securityProfileUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSecurityProfiles", New Object() {sessionId, securityProfileUUIDs}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the matching Begin call.
    ''' </summary>
    Public Sub EndDeleteSecurityProfiles(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub DeleteSecurityProfilesAsync(ByVal sessionId As String, ByVal securityProfileUUIDs() As String)
        Me.DeleteSecurityProfilesAsync(sessionId, securityProfileUUIDs, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSecurityProfilesAsync(ByVal sessionId As String, ByVal securityProfileUUIDs() As String, ByVal userState As Object)
        ' Creates the completion delegate once and caches it.
        If (Me.DeleteSecurityProfilesOperationCompleted Is Nothing) Then
            Me.DeleteSecurityProfilesOperationCompleted = AddressOf Me.OnDeleteSecurityProfilesOperationCompleted
        End If
        Me.InvokeAsync("DeleteSecurityProfiles", New Object() {sessionId, securityProfileUUIDs}, Me.DeleteSecurityProfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSecurityProfilesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSecurityProfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result value exists, so AsyncCompletedEventArgs carries only error, cancellation
            ' and state.
            RaiseEvent DeleteSecurityProfilesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The four ByRef parameters are outputs. Each Specified Boolean carries XmlIgnore, so it is
    ''' never written as an element; following the serializer's Specified convention, it reports
    ''' whether its partner element was present in the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSecurityProfileList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute()> <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSecurityProfiles As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute()> <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSecurityProfilesSpecified As Boolean)
        ' Only sessionId and the required-properties selector are sent. Whatever the caller puts
        ' into the ByRef arguments is ignored and overwritten.
        Dim results() As Object = Me.Invoke("OpenSecurityProfileList", New Object() {sessionId, securityProfilePropertiesRequired})
        ' results holds the outputs in parameter order: index 0 is the handle, 1 its flag, 2 the
        ' total and 3 its flag. Reordering the parameters breaks this mapping.
        openListHandle = CType(results(0),System.Nullable(Of Long))
        ' When a flag is False, its partner value is not meaningful. Check the flag or HasValue
        ' before reading .Value, because reading Value of an empty Nullable throws
        ' InvalidOperationException.
        openListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSecurityProfiles = CType(results(2),System.Nullable(Of Long))
        totalNoOfSecurityProfilesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Takes only the inputs; the four outputs are delivered through EndOpenSecurityProfileList.
    ''' </summary>
    Public Function BeginOpenSecurityProfileList(ByVal sessionId As String, ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSecurityProfileList", New Object() {sessionId, securityProfilePropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Repeats the same four-slot mapping as the blocking call, so both must change together if the
    ''' response shape changes.
    ''' </summary>
    Public Sub EndOpenSecurityProfileList(ByVal asyncResult As System.IAsyncResult, ByRef openListHandle As System.Nullable(Of Long), ByRef openListHandleSpecified As Boolean, ByRef totalNoOfSecurityProfiles As System.Nullable(Of Long), ByRef totalNoOfSecurityProfilesSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSecurityProfiles = CType(results(2),System.Nullable(Of Long))
        totalNoOfSecurityProfilesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub OpenSecurityProfileListAsync(ByVal sessionId As String, ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired)
        Me.OpenSecurityProfileListAsync(sessionId, securityProfilePropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSecurityProfileListAsync(ByVal sessionId As String, ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired, ByVal userState As Object)
        ' Builds the completion delegate on first use.
        If (Me.OpenSecurityProfileListOperationCompleted Is Nothing) Then
            Me.OpenSecurityProfileListOperationCompleted = AddressOf Me.OnOpenSecurityProfileListOperationCompleted
        End If
        Me.InvokeAsync("OpenSecurityProfileList", New Object() {sessionId, securityProfilePropertiesRequired}, Me.OpenSecurityProfileListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSecurityProfileListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSecurityProfileListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' OpenSecurityProfileListCompletedEventArgs receives the whole Results array, so the
            ' same order applies: handle, flag, total, flag.
            RaiseEvent OpenSecurityProfileListCompleted(Me, New OpenSecurityProfileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' listHandle is a plain Long, so a Nullable handle from OpenSecurityProfileList must be
    ''' unwrapped first. For example, with a reported total of 250 and noOfSecurityProfiles set to
    ''' 100, a caller that stops after counting 250 profiles makes three calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityProfiles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityProfiles As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrOfSecurityProfileProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityProfilePropertiesArray", IsNullable:=false)> SecurityProfileProperties()
        ' Both Long arguments have no XmlElementAttribute, so they are sent as non-nillable
        ' elements named after the parameters and are boxed into the argument array.
        Dim results() As Object = Me.Invoke("GetSecurityProfiles", New Object() {sessionId, listHandle, noOfSecurityProfiles})
        ' The wrapper array is nillable, so the result may be Nothing as well as empty, and
        ' callers should check for both. Individual items cannot be nil, because the item
        ' attribute sets IsNullable to false.
        Return CType(results(0),SecurityProfileProperties())
    End Function
    
    ''' <summary>
    ''' Begin half of the batch fetch. The array is returned by EndGetSecurityProfiles.
    ''' </summary>
    Public Function BeginGetSecurityProfiles(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityProfiles As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSecurityProfiles", New Object() {sessionId, listHandle, noOfSecurityProfiles}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Casts index 0 to the profile array after EndInvoke has rethrown any fault. The same
    ''' Nothing-or-empty check applies.
    ''' </summary>
    Public Function EndGetSecurityProfiles(ByVal asyncResult As System.IAsyncResult) As SecurityProfileProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityProfileProperties())
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState, so overlapping batch fetches cannot be cancelled
    ''' individually.
    ''' </summary>
    Public Overloads Sub GetSecurityProfilesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityProfiles As Long)
        Me.GetSecurityProfilesAsync(sessionId, listHandle, noOfSecurityProfiles, Nothing)
    End Sub
    
    Public Overloads Sub GetSecurityProfilesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityProfiles As Long, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.GetSecurityProfilesOperationCompleted Is Nothing) Then
            Me.GetSecurityProfilesOperationCompleted = AddressOf Me.OnGetSecurityProfilesOperationCompleted
        End If
        Me.InvokeAsync("GetSecurityProfiles", New Object() {sessionId, listHandle, noOfSecurityProfiles}, Me.GetSecurityProfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityProfilesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSecurityProfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetSecurityProfilesCompletedEventArgs receives Results intact and exposes the
            ' returned array.
            RaiseEvent GetSecurityProfilesCompleted(Me, New GetSecurityProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same Long handle used by GetSecurityProfiles, and returns nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSecurityProfileList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Sends only the session and the handle. Failures surface as exceptions from Invoke.
        Me.Invoke("CloseSecurityProfileList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Non-blocking form. Pair it with EndCloseSecurityProfileList to observe errors.
    ''' </summary>
    Public Function BeginCloseSecurityProfileList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSecurityProfileList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the matching BeginCloseSecurityProfileList.
    ''' </summary>
    Public Sub EndCloseSecurityProfileList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CloseSecurityProfileListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSecurityProfileListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSecurityProfileListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it.
        If (Me.CloseSecurityProfileListOperationCompleted Is Nothing) Then
            Me.CloseSecurityProfileListOperationCompleted = AddressOf Me.OnCloseSecurityProfileListOperationCompleted
        End If
        Me.InvokeAsync("CloseSecurityProfileList", New Object() {sessionId, listHandle}, Me.CloseSecurityProfileListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSecurityProfileListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSecurityProfileListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result exists, so only error, cancellation and userState reach subscribers.
            RaiseEvent CloseSecurityProfileListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads a single profile by identifier rather than by name. The class offers only the blocking
    ''' and Begin/End forms here, with no event-based overload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("securityProfileProperties", IsNullable:=true)> SecurityProfileProperties
        ' The third argument selects which properties to return and is sent as a nillable element.
        Dim results() As Object = Me.Invoke("GetSecurityProfile", New Object() {sessionId, securityProfileId, securityProfilePropertiesRequired})
        ' A nil reply element comes back as Nothing, so callers should check before using the
        ' profile.
        Return CType(results(0),SecurityProfileProperties)
    End Function
    
    ''' <summary>
    ''' Begin half of the by-identifier read. The profile is retrieved through
    ''' EndGetSecurityProfile.
    ''' </summary>
    Public Function BeginGetSecurityProfile(ByVal sessionId As String, ByVal securityProfileId As String, ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSecurityProfile", New Object() {sessionId, securityProfileId, securityProfilePropertiesRequired}, callback, asyncState)
    End Function
    
    Public Function EndGetSecurityProfile(ByVal asyncResult As System.IAsyncResult) As SecurityProfileProperties
        ' EndInvoke rethrows any fault first; the profile is then taken from index 0, as in the
        ' blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityProfileProperties)
    End Function
End Class
