' Exposes security-profile and security-class operations of a SOAP web service as calls on the
' service's client proxy. Most operations come in three forms, and each form names the server
' operation by the same string. The blocking form uses Invoke. The Begin/End pair uses BeginInvoke
' and EndInvoke. The event-based Async form uses InvokeAsync, and its private completion handler
' raises a Completed event. Each operation keeps its own completion-delegate field, created on the
' first Async call and reused afterwards. The list operations share a Long list handle: the open
' call returns it, and the fetch and close calls take it.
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
    Public Overloads Sub GetSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileId As String, ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired)
        ' Forwards with Nothing as the user state, so a Completed handler gets no caller object to
        ' tell this request apart from others started the same way; use the overload below when
        ' several requests may be pending.
        Me.GetSecurityProfileAsync(sessionId, securityProfileId, securityProfilePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileId As String, ByVal securityProfilePropertiesRequired As SecurityProfilePropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created on the first async call of this proxy instance and
        ' kept in the field, so later calls reuse the same handler instead of building a new
        ' delegate each time.
        If (Me.GetSecurityProfileOperationCompleted Is Nothing) Then
            Me.GetSecurityProfileOperationCompleted = AddressOf Me.OnGetSecurityProfileOperationCompleted
        End If
        ' Invoke-style calls map the object array to the operation's declared parameters by
        ' position, so the order sessionId, securityProfileId, securityProfilePropertiesRequired
        ' must match the method that carries the SOAP attributes, and the name string must match
        ' that method's name.
        Me.InvokeAsync("GetSecurityProfile", New Object() {sessionId, securityProfileId, securityProfilePropertiesRequired}, Me.GetSecurityProfileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled, and
    ''' turns the framework's completion data into this operation's own event.
    ''' </summary>
    Private Sub OnGetSecurityProfileOperationCompleted(ByVal arg As Object)
        ' The compiler keeps a VB event's handlers in a hidden field named after the event with an
        ' Event suffix; it is Nothing while no handler is subscribed, and then no event arguments
        ' are built.
        If (Not (Me.GetSecurityProfileCompletedEvent) Is Nothing) Then
            ' The proxy hands this callback an InvokeCompletedEventArgs, so the cast holds for
            ' calls started by GetSecurityProfileAsync; any other argument type would throw
            ' InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the decoded response values into the custom event arguments. Error,
            ' Cancelled and UserState are copied across so a subscriber can detect a failed or
            ' cancelled call and match it to its request.
            RaiseEvent GetSecurityProfileCompleted(Me, New GetSecurityProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileUUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSecurityProfileProperties As SetSecurityProfileProperties)
        ' Blocks until the response arrives. The operation returns no values, so the result array
        ' from Invoke is discarded, and a SOAP fault surfaces to the caller as an exception thrown
        ' by Invoke.
        Me.Invoke("SetSecurityProfile", New Object() {sessionId, securityProfileUUID, setSecurityProfileProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityProfile(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal setSecurityProfileProperties As SetSecurityProfileProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be passed
        ' to EndSetSecurityProfile to finish the call and observe any error.
        Return Me.BeginInvoke("SetSecurityProfile", New Object() {sessionId, securityProfileUUID, setSecurityProfileProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityProfile(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits for the request if it is still running and rethrows any failure it met.
        ' Nothing else is read because the operation has no return value.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal setSecurityProfileProperties As SetSecurityProfileProperties)
        ' Same forwarding as the GetSecurityProfileAsync short overload: no caller state travels
        ' with the request.
        Me.SetSecurityProfileAsync(sessionId, securityProfileUUID, setSecurityProfileProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal setSecurityProfileProperties As SetSecurityProfileProperties, ByVal userState As Object)
        ' Uses its own field, separate from the other operations, so each Async operation raises
        ' only its own Completed event.
        If (Me.SetSecurityProfileOperationCompleted Is Nothing) Then
            Me.SetSecurityProfileOperationCompleted = AddressOf Me.OnSetSecurityProfileOperationCompleted
        End If
        ' Sends the same three arguments in the same order as the blocking and Begin forms. The
        ' outcome is reported only through OnSetSecurityProfileOperationCompleted.
        Me.InvokeAsync("SetSecurityProfile", New Object() {sessionId, securityProfileUUID, setSecurityProfileProperties}, Me.SetSecurityProfileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Mirrors the GetSecurityProfile completion handler, but for an operation that returns
    ''' nothing.
    ''' </summary>
    Private Sub OnSetSecurityProfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSecurityProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no response values to hand on, plain AsyncCompletedEventArgs is enough; Results
            ' is not passed, so subscribers read only Error, Cancelled and UserState.
            RaiseEvent SetSecurityProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSecurityClassList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityClassPropertiesRequired As SecurityClassPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSecurityClasses As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSecurityClassesSpecified As Boolean)
        ' Only sessionId and securityClassPropertiesRequired are sent. The four ByRef parameters
        ' are filled from the response, so any values the caller passed in for them are
        ' overwritten.
        Dim results() As Object = Me.Invoke("OpenSecurityClassList", New Object() {sessionId, securityClassPropertiesRequired})
        ' results holds the response values in the order of the ByRef parameters: handle, handle
        ' flag, total, total flag. A response with handle 12 and total 340 puts 12 in results(0)
        ' and 340 in results(2).
        openListHandle = CType(results(0),System.Nullable(Of Long))
        ' The XmlIgnore Boolean next to each Nullable value follows the serializer's Specified
        ' naming convention. It travels with its paired value rather than as its own element, and
        ' reports whether that value was supplied.
        openListHandleSpecified = CType(results(1),Boolean)
        ' The handle comes back as Nullable(Of Long), while GetSecurityClasses and
        ' CloseSecurityClassList take a plain Long. Callers unwrap it, and reading Value on an
        ' empty Nullable throws InvalidOperationException.
        totalNoOfSecurityClasses = CType(results(2),System.Nullable(Of Long))
        totalNoOfSecurityClassesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSecurityClassList(ByVal sessionId As String, ByVal securityClassPropertiesRequired As SecurityClassPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes only the two inputs. The four outputs become available only through
        ' EndOpenSecurityClassList.
        Return Me.BeginInvoke("OpenSecurityClassList", New Object() {sessionId, securityClassPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSecurityClassList(ByVal asyncResult As System.IAsyncResult, ByRef openListHandle As System.Nullable(Of Long), ByRef openListHandleSpecified As Boolean, ByRef totalNoOfSecurityClasses As System.Nullable(Of Long), ByRef totalNoOfSecurityClassesSpecified As Boolean)
        ' EndInvoke rethrows any failure before the array is read. After that, the same four-slot
        ' layout as the blocking call is unpacked into the ByRef parameters.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSecurityClasses = CType(results(2),System.Nullable(Of Long))
        totalNoOfSecurityClassesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSecurityClassListAsync(ByVal sessionId As String, ByVal securityClassPropertiesRequired As SecurityClassPropertiesRequired)
        ' Forwards with no caller state, so a Completed handler cannot match results to one of
        ' several concurrent list openings.
        Me.OpenSecurityClassListAsync(sessionId, securityClassPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSecurityClassListAsync(ByVal sessionId As String, ByVal securityClassPropertiesRequired As SecurityClassPropertiesRequired, ByVal userState As Object)
        ' Created once per proxy and then reused, like the other operations' completion delegates.
        If (Me.OpenSecurityClassListOperationCompleted Is Nothing) Then
            Me.OpenSecurityClassListOperationCompleted = AddressOf Me.OnOpenSecurityClassListOperationCompleted
        End If
        ' The request is identical to the blocking form. The handle and total arrive only inside
        ' the Completed event's Results.
        Me.InvokeAsync("OpenSecurityClassList", New Object() {sessionId, securityClassPropertiesRequired}, Me.OpenSecurityClassListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSecurityClassListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSecurityClassListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed to OpenSecurityClassListCompletedEventArgs, so it
            ' sees handle, flag, total and flag in the same positions as the blocking call.
            RaiseEvent OpenSecurityClassListCompleted(Me, New OpenSecurityClassListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityClasses(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityclasses As Long, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileUUIDs() As String) As <System.Xml.Serialization.XmlArrayAttribute("arrOfSecurityClassesProperties", IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("securityClassesPropertiesArray", IsNullable:=false)> SecurityClassProperties()
        ' Positions must follow the declared parameters. With handle 7 and a count of 50, the
        ' array is sessionId, 7, 50, securityProfileUUIDs. Each UUID string is serialized as a
        ' stringElements item, and a Nothing array goes out as a nil element.
        Dim results() As Object = Me.Invoke("GetSecurityClasses", New Object() {sessionId, listHandle, noOfSecurityclasses, securityProfileUUIDs})
        ' results(0) is the operation's return value. Because the return array is nullable, a nil
        ' response gives Nothing rather than an empty array, so callers test for Nothing before
        ' iterating.
        Return CType(results(0),SecurityClassProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityClasses(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityclasses As Long, ByVal securityProfileUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Carries the same four arguments as the blocking form. The array of class properties is
        ' obtained only from EndGetSecurityClasses.
        Return Me.BeginInvoke("GetSecurityClasses", New Object() {sessionId, listHandle, noOfSecurityclasses, securityProfileUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityClasses(ByVal asyncResult As System.IAsyncResult) As SecurityClassProperties()
        ' EndInvoke rethrows any failure of the request. Otherwise the cast yields the returned
        ' array, or Nothing for a nil response.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityClassProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClassesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityclasses As Long, ByVal securityProfileUUIDs() As String)
        ' Forwards with Nothing as user state. Use the five-argument overload to tag each fetch
        ' when several are issued against the same list.
        Me.GetSecurityClassesAsync(sessionId, listHandle, noOfSecurityclasses, securityProfileUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClassesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityclasses As Long, ByVal securityProfileUUIDs() As String, ByVal userState As Object)
        ' Lazily binds the completion handler for this operation, which leaves the other
        ' operations' fields untouched.
        If (Me.GetSecurityClassesOperationCompleted Is Nothing) Then
            Me.GetSecurityClassesOperationCompleted = AddressOf Me.OnGetSecurityClassesOperationCompleted
        End If
        ' The list handle and count travel exactly as in the blocking form. The fetched entries
        ' reach subscribers through the Completed event rather than a return value.
        Me.InvokeAsync("GetSecurityClasses", New Object() {sessionId, listHandle, noOfSecurityclasses, securityProfileUUIDs}, Me.GetSecurityClassesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityClassesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSecurityClassesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the full Results array so GetSecurityClassesCompletedEventArgs can expose the
            ' returned properties array held in slot 0.
            RaiseEvent GetSecurityClassesCompleted(Me, New GetSecurityClassesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSecurityClassList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Sends the session and the Long list handle. The response carries no values, so only a
        ' thrown exception signals that the close failed.
        Me.Invoke("CloseSecurityClassList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSecurityClassList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pairs with EndCloseSecurityClassList, which must be called to learn whether the close
        ' succeeded.
        Return Me.BeginInvoke("CloseSecurityClassList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSecurityClassList(ByVal asyncResult As System.IAsyncResult)
        ' Completes the close started by BeginCloseSecurityClassList and rethrows any error it
        ' met.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSecurityClassListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as user state to the overload that lets callers tag the close
        ' request.
        Me.CloseSecurityClassListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSecurityClassListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Builds this operation's completion delegate on first use only.
        If (Me.CloseSecurityClassListOperationCompleted Is Nothing) Then
            Me.CloseSecurityClassListOperationCompleted = AddressOf Me.OnCloseSecurityClassListOperationCompleted
        End If
        ' The two-element array matches the declared parameter order sessionId, listHandle.
        Me.InvokeAsync("CloseSecurityClassList", New Object() {sessionId, listHandle}, Me.CloseSecurityClassListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSecurityClassListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSecurityClassListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No values come back from a close, so plain AsyncCompletedEventArgs reports only
            ' error, cancellation and user state.
            RaiseEvent CloseSecurityClassListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityClassPermissions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("securityClassTypes", IsNullable:=false)> ByVal securityClassTypeArray() As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileUUIDs() As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfGetSecurityClassPermissions", IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("securityClassPermissionPropertiesArray", IsNullable:=false)> SecurityClassPermissionProperties()
        ' Both arrays are sent as nullable array elements. Security class types are serialized as
        ' securityClassTypes items and UUIDs as stringElements items, in the declared order.
        Dim results() As Object = Me.Invoke("GetSecurityClassPermissions", New Object() {sessionId, securityClassTypeArray, securityProfileUUIDs})
        ' Slot 0 holds the permission properties array, or Nothing when the response carries a nil
        ' array.
        Return CType(results(0),SecurityClassPermissionProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityClassPermissions(ByVal sessionId As String, ByVal securityClassTypeArray() As SecurityClassType, ByVal securityProfileUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Carries the same three arguments as the blocking form. The result is read only through
        ' EndGetSecurityClassPermissions.
        Return Me.BeginInvoke("GetSecurityClassPermissions", New Object() {sessionId, securityClassTypeArray, securityProfileUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityClassPermissions(ByVal asyncResult As System.IAsyncResult) As SecurityClassPermissionProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Throws the request's error if there was one; otherwise returns the array in slot 0.
        Return CType(results(0),SecurityClassPermissionProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClassPermissionsAsync(ByVal sessionId As String, ByVal securityClassTypeArray() As SecurityClassType, ByVal securityProfileUUIDs() As String)
        ' Forwards with Nothing as user state, leaving completions for concurrent permission
        ' queries indistinguishable.
        Me.GetSecurityClassPermissionsAsync(sessionId, securityClassTypeArray, securityProfileUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClassPermissionsAsync(ByVal sessionId As String, ByVal securityClassTypeArray() As SecurityClassType, ByVal securityProfileUUIDs() As String, ByVal userState As Object)
        ' Creates the completion delegate on the first call and reuses it afterwards.
        If (Me.GetSecurityClassPermissionsOperationCompleted Is Nothing) Then
            Me.GetSecurityClassPermissionsOperationCompleted = AddressOf Me.OnGetSecurityClassPermissionsOperationCompleted
        End If
        ' The argument order matches the blocking form, so the server receives identical requests
        ' from all three forms.
        Me.InvokeAsync("GetSecurityClassPermissions", New Object() {sessionId, securityClassTypeArray, securityProfileUUIDs}, Me.GetSecurityClassPermissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityClassPermissionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSecurityClassPermissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the full Results array to GetSecurityClassPermissionsCompletedEventArgs, whose
            ' permission array sits in slot 0.
            RaiseEvent GetSecurityClassPermissionsCompleted(Me, New GetSecurityClassPermissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityClassPermissions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("securityClassTypes", IsNullable:=false)> ByVal securityClassTypeArray() As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("securityClassPermissionsArray", IsNullable:=false)> ByVal setSecurityClassPermissionsArray() As SecurityClassPermissions)
        ' Sends the class types and the matching permission entries together. Permission entries
        ' are serialized as securityClassPermissionsArray items. Nothing is returned, so failure
        ' shows only as an exception.
        Me.Invoke("SetSecurityClassPermissions", New Object() {sessionId, securityClassTypeArray, setSecurityClassPermissionsArray})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityClassPermissions(ByVal sessionId As String, ByVal securityClassTypeArray() As SecurityClassType, ByVal setSecurityClassPermissionsArray() As SecurityClassPermissions, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult returned here must be handed to EndSetSecurityClassPermissions to
        ' observe the outcome of the write.
        Return Me.BeginInvoke("SetSecurityClassPermissions", New Object() {sessionId, securityClassTypeArray, setSecurityClassPermissionsArray}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityClassPermissions(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the write. There is no return value to read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityClassPermissionsAsync(ByVal sessionId As String, ByVal securityClassTypeArray() As SecurityClassType, ByVal setSecurityClassPermissionsArray() As SecurityClassPermissions)
        ' Forwards with no caller state to the four-argument overload.
        Me.SetSecurityClassPermissionsAsync(sessionId, securityClassTypeArray, setSecurityClassPermissionsArray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityClassPermissionsAsync(ByVal sessionId As String, ByVal securityClassTypeArray() As SecurityClassType, ByVal setSecurityClassPermissionsArray() As SecurityClassPermissions, ByVal userState As Object)
        If (Me.SetSecurityClassPermissionsOperationCompleted Is Nothing) Then
            Me.SetSecurityClassPermissionsOperationCompleted = AddressOf Me.OnSetSecurityClassPermissionsOperationCompleted
        End If
        ' The request is identical to the blocking form. Completion is reported by
        ' OnSetSecurityClassPermissionsOperationCompleted.
        Me.InvokeAsync("SetSecurityClassPermissions", New Object() {sessionId, securityClassTypeArray, setSecurityClassPermissionsArray}, Me.SetSecurityClassPermissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityClassPermissionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSecurityClassPermissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the other operations without output, only error, cancellation and user state
            ' are reported; Results is not passed on.
            RaiseEvent SetSecurityClassPermissionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityClassPermissionsForAllSecurityProfiles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSecurityClassPermissions", IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("securityClassPermissionsArray", IsNullable:=false)> SecurityClassPermissions()
        ' Sends one SecurityClassType rather than an array. The response array is read from slot
        ' 0, and a nil array there becomes Nothing.
        Dim results() As Object = Me.Invoke("GetSecurityClassPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType})
        Return CType(results(0),SecurityClassPermissions())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityClassPermissionsForAllSecurityProfiles(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same two inputs as the blocking form. The permission array is available only
        ' after EndGetSecurityClassPermissionsForAllSecurityProfiles.
        Return Me.BeginInvoke("GetSecurityClassPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityClassPermissionsForAllSecurityProfiles(ByVal asyncResult As System.IAsyncResult) As SecurityClassPermissions()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke surfaces any error first. Otherwise the cast yields the array or Nothing.
        Return CType(results(0),SecurityClassPermissions())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClassPermissionsForAllSecurityProfilesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType)
        ' Forwards with Nothing as user state to the three-argument overload.
        Me.GetSecurityClassPermissionsForAllSecurityProfilesAsync(sessionId, securityClassType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClassPermissionsForAllSecurityProfilesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal userState As Object)
        ' Builds the completion delegate for this operation on the first Async call only.
        If (Me.GetSecurityClassPermissionsForAllSecurityProfilesOperationCompleted Is Nothing) Then
            Me.GetSecurityClassPermissionsForAllSecurityProfilesOperationCompleted = AddressOf Me.OnGetSecurityClassPermissionsForAllSecurityProfilesOperationCompleted
        End If
        ' The two-element argument array matches the blocking and Begin forms, so all three forms
        ' send the same request.
        Me.InvokeAsync("GetSecurityClassPermissionsForAllSecurityProfiles", New Object() {sessionId, securityClassType}, Me.GetSecurityClassPermissionsForAllSecurityProfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityClassPermissionsForAllSecurityProfilesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSecurityClassPermissionsForAllSecurityProfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the full Results array so the custom event arguments can expose the
            ' permissions array in slot 0.
            RaiseEvent GetSecurityClassPermissionsForAllSecurityProfilesCompleted(Me, New GetSecurityClassPermissionsForAllSecurityProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllSecurityClassPermissionsForSecurityProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityProfileUUID As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfGetSecurityClassPermissions", IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("securityClassPermissionsArray", IsNullable:=false)> SecurityClassPermissionsForSecurityProfile()
        ' Looks up permissions by one profile UUID. The returned array is read from slot 0 and is
        ' Nothing when the response carries a nil array.
        Dim results() As Object = Me.Invoke("GetAllSecurityClassPermissionsForSecurityProfile", New Object() {sessionId, securityProfileUUID})
        Return CType(results(0),SecurityClassPermissionsForSecurityProfile())
    End Function
    
    '''<remarks/>
    Public Function BeginGetAllSecurityClassPermissionsForSecurityProfile(ByVal sessionId As String, ByVal securityProfileUUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Carries sessionId and securityProfileUUID in the declared order. The result is read only
        ' through EndGetAllSecurityClassPermissionsForSecurityProfile.
        Return Me.BeginInvoke("GetAllSecurityClassPermissionsForSecurityProfile", New Object() {sessionId, securityProfileUUID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAllSecurityClassPermissionsForSecurityProfile(ByVal asyncResult As System.IAsyncResult) As SecurityClassPermissionsForSecurityProfile()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows any failure before the array in slot 0 is cast and returned.
        Return CType(results(0),SecurityClassPermissionsForSecurityProfile())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAllSecurityClassPermissionsForSecurityProfileAsync(ByVal sessionId As String, ByVal securityProfileUUID As String)
        ' Forwards with Nothing as user state, so the Completed handler gets no caller object for
        ' matching this request.
        Me.GetAllSecurityClassPermissionsForSecurityProfileAsync(sessionId, securityProfileUUID, Nothing)
    End Sub
    
End Class
