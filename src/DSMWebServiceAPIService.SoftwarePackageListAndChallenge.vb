Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WSChallenge(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal negotiateData As AuthenticationData, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef authenticationData As String) As <System.Xml.Serialization.XmlElementAttribute("size")> Long
        ' The same round as WSChallenge2 without the locale. The ByRef sessionId is sent and
        ' then replaced from the response; authenticationData is only filled from it.
        Dim results() As Object = Me.Invoke("WSChallenge", New Object() {sessionId, manager, compRequiresAuthentication, negotiateData})
        ' Invoke returns the return value first and then the ByRef parameters in declaration
        ' order. A reply read as {size, newSession, authText} therefore puts the session id in
        ' slot 1 and the authentication text in slot 2. Reordering the ByRef parameters would
        ' shift these slots.
        sessionId = CType(results(1),String)
        ' The caller's incoming authenticationData is never put in the request array, so whatever
        ' it held is overwritten here.
        authenticationData = CType(results(2),String)
        ' Slot 0 is the response element the return attribute names "size". CType unboxes it to
        ' Long.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginWSChallenge(ByVal sessionId As String, ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal negotiateData As AuthenticationData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes sessionId ByVal, so the refreshed session id and the authentication
        ' text reach the caller only through EndWSChallenge. The SOAP layout is looked up by this
        ' name string on the attributed WSChallenge method, so the string must match that method's
        ' name exactly.
        Return Me.BeginInvoke("WSChallenge", New Object() {sessionId, manager, compRequiresAuthentication, negotiateData}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndWSChallenge(ByVal asyncResult As System.IAsyncResult, ByRef sessionId As String, ByRef authenticationData As String) As Long
        ' EndInvoke needs the IAsyncResult that BeginWSChallenge on this same instance returned. A
        ' SOAP fault or transport error from the call is thrown here, not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The slots follow the synchronous call: 0 is size, 1 is the session id, 2 is the
        ' authentication text. Both readers must change together.
        sessionId = CType(results(1),String)
        authenticationData = CType(results(2),String)
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub WSChallengeAsync(ByVal sessionId As String, ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal negotiateData As AuthenticationData)
        ' Passing Nothing as userState gives CancelAsync no token to pick this call out. The
        ' completed event then reports Nothing as its UserState.
        Me.WSChallengeAsync(sessionId, manager, compRequiresAuthentication, negotiateData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WSChallengeAsync(ByVal sessionId As String, ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal negotiateData As AuthenticationData, ByVal userState As Object)
        ' The callback delegate is made on the first asynchronous call and reused by every later
        ' WSChallengeAsync call on this instance.
        If (Me.WSChallengeOperationCompleted Is Nothing) Then
            Me.WSChallengeOperationCompleted = AddressOf Me.OnWSChallengeOperationCompleted
        End If
        ' InvokeAsync returns before the server answers. The new session id and authentication
        ' text travel only inside the WSChallengeCompleted event arguments, never back into the
        ' caller's variables.
        Me.InvokeAsync("WSChallenge", New Object() {sessionId, manager, compRequiresAuthentication, negotiateData}, Me.WSChallengeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per WSChallengeAsync call, whether the call succeeded, failed or was cancelled. It
    ''' turns the framework's arguments into the typed event.
    ''' </summary>
    Private Sub OnWSChallengeOperationCompleted(ByVal arg As Object)
        ' WSChallengeCompletedEvent is the event's backing delegate. With no handler attached the
        ' result is dropped silently, and so is any error.
        If (Not (Me.WSChallengeCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds for
            ' calls started through WSChallengeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the three-slot layout of Invoke. Error, Cancelled and UserState are
            ' passed through unchanged.
            RaiseEvent WSChallengeCompleted(Me, New WSChallengeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        ' Only the session id and the property selection go in the request. The four ByRef
        ' parameters are outputs, and their incoming values are ignored.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageList", New Object() {sessionId, softwarePackagePropertiesRequired})
        ' Handle and flag in slots 0 and 1, total and flag in slots 2 and 3, as in the other
        ' list opens.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flags are marked XmlIgnore and come back as their own slots. When a flag
        ' is False, the matching Nullable value is not to be relied on.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' A total with no value stays Nothing in the Nullable rather than becoming 0, so callers
        ' must check HasValue before using it as a count.
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePackageList(ByVal sessionId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same two request values as the synchronous open. The handle and total reach the
        ' caller only through EndOpenSoftwarePackageList.
        Return Me.BeginInvoke("OpenSoftwarePackageList", New Object() {sessionId, softwarePackagePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwarePackageList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        ' Needs the IAsyncResult from BeginOpenSoftwarePackageList on this instance. A fault
        ' raised while opening the list is thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slots 0 to 3 mirror OpenSoftwarePackageList exactly, so a change to the outputs must be
        ' made in both readers.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageListAsync(ByVal sessionId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired)
        ' Delegates with a Nothing userState, so the completed event can't tell apart several list
        ' opens started through this overload.
        Me.OpenSoftwarePackageListAsync(sessionId, softwarePackagePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageListAsync(ByVal sessionId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal userState As Object)
        ' Made once per instance and reused by all later asynchronous opens.
        If (Me.OpenSoftwarePackageListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageListOperationCompleted
        End If
        ' The handle and total arrive only in OpenSoftwarePackageListCompleted. Nothing is written
        ' to ByRef variables on this path.
        Me.InvokeAsync("OpenSoftwarePackageList", New Object() {sessionId, softwarePackagePropertiesRequired}, Me.OpenSoftwarePackageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePackageListOperationCompleted(ByVal arg As Object)
        ' With no handler subscribed, the handle of a list the server opened is never seen by the
        ' caller. CloseSoftwarePackageList then can't be called for it.
        If (Not (Me.OpenSoftwarePackageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the same four slots as the synchronous call: handle, its flag, total,
            ' its flag.
            RaiseEvent OpenSoftwarePackageListCompleted(Me, New OpenSoftwarePackageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackagesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackagePropertiesArray", IsNullable:=false)> SoftwarePackageProperties()
        ' listHandle is a plain Long, so the Nullable handle from OpenSoftwarePackageList must be
        ' unwrapped first. Reading its Value when HasValue is False throws
        ' InvalidOperationException. noOfSoftwarePackages is sent as given, with no range check on
        ' this side.
        Dim results() As Object = Me.Invoke("GetSoftwarePackages", New Object() {sessionId, listHandle, noOfSoftwarePackages})
        ' A nil return element gives Nothing rather than an empty array.
        Return CType(results(0),SoftwarePackageProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackages(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three values as GetSoftwarePackages. The package array comes back only
        ' through EndGetSoftwarePackages.
        Return Me.BeginInvoke("GetSoftwarePackages", New Object() {sessionId, listHandle, noOfSoftwarePackages}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackages(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties()
        ' A fault from the asynchronous fetch is thrown here. Slot 0 can be Nothing, as in the
        ' synchronous call, so callers must test before looping.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackagesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long)
        ' With a Nothing userState, several pending fetches can't be told apart in the completed
        ' event.
        Me.GetSoftwarePackagesAsync(sessionId, listHandle, noOfSoftwarePackages, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackagesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal userState As Object)
        ' The delegate is made on first use and shared by all later fetches on this instance.
        If (Me.GetSoftwarePackagesOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackagesOperationCompleted = AddressOf Me.OnGetSoftwarePackagesOperationCompleted
        End If
        ' The array arrives only through GetSoftwarePackagesCompleted. This method returns before
        ' any packages are read.
        Me.InvokeAsync("GetSoftwarePackages", New Object() {sessionId, listHandle, noOfSoftwarePackages}, Me.GetSoftwarePackagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackagesOperationCompleted(ByVal arg As Object)
        ' Without a handler the fetched packages, and any error, are discarded.
        If (Not (Me.GetSoftwarePackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments receive Results, whose slot 0 is the package array or
            ' Nothing.
            RaiseEvent GetSoftwarePackagesCompleted(Me, New GetSoftwarePackagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' No return value is read, so a failed close shows only as an exception from Invoke.
        Me.Invoke("CloseSoftwarePackageList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwarePackageList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same session id and handle as the synchronous close.
        Return Me.BeginInvoke("CloseSoftwarePackageList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwarePackageList(ByVal asyncResult As System.IAsyncResult)
        ' Even with no result, End must be called, because this is where a failed close is
        ' reported.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePackageListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' A Nothing userState means the close can't be singled out for CancelAsync.
        Me.CloseSoftwarePackageListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePackageListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageListOperationCompleted
        End If
        ' Returns at once. Whether the handle was closed is known only from
        ' CloseSoftwarePackageListCompleted.
        Me.InvokeAsync("CloseSoftwarePackageList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageListOperationCompleted(ByVal arg As Object)
        ' With no handler attached, an error from the close is lost.
        If (Not (Me.CloseSoftwarePackageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns nothing, so plain AsyncCompletedEventArgs is used. The
            ' framework's Results is not passed on.
            RaiseEvent CloseSoftwarePackageListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePackageProperties As SetSoftwarePackageProperties)
        ' Only the values whose Supplied flag is True are meant to be changed.
        Me.Invoke("SetSoftwarePackage", New Object() {sessionId, setSoftwarePackageProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwarePackage(ByVal sessionId As String, ByVal setSoftwarePackageProperties As SetSoftwarePackageProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The properties object is sent as one nullable element. A Nothing value goes out as a nil
        ' element.
        Return Me.BeginInvoke("SetSoftwarePackage", New Object() {sessionId, setSoftwarePackageProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwarePackage(ByVal asyncResult As System.IAsyncResult)
        ' Any fault from applying the properties is thrown here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePackageAsync(ByVal sessionId As String, ByVal setSoftwarePackageProperties As SetSoftwarePackageProperties)
        ' Forwards with a Nothing userState.
        Me.SetSoftwarePackageAsync(sessionId, setSoftwarePackageProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePackageAsync(ByVal sessionId As String, ByVal setSoftwarePackageProperties As SetSoftwarePackageProperties, ByVal userState As Object)
        ' Lazily made once per instance.
        If (Me.SetSoftwarePackageOperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageOperationCompleted = AddressOf Me.OnSetSoftwarePackageOperationCompleted
        End If
        ' Completion and any error are reported only through SetSoftwarePackageCompleted.
        Me.InvokeAsync("SetSoftwarePackage", New Object() {sessionId, setSoftwarePackageProperties}, Me.SetSoftwarePackageOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePackageOperationCompleted(ByVal arg As Object)
        ' Without a handler, a failed update is never reported to the caller.
        If (Not (Me.SetSoftwarePackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results are carried, since the update returns nothing.
            RaiseEvent SetSoftwarePackageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
