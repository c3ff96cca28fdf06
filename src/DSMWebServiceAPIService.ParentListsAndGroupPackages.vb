' Wraps remote SOAP operations that walk related items of server-side lists. Open calls send a
' session id, an item id and a properties selector, and get back a list handle and a total count.
' Get calls send a session id, a Long handle and a requested count, and receive an array of
' property records. Close calls send the session id and a handle and return nothing. Each
' operation comes as a blocking call, a Begin/End pair on IAsyncResult, and an event-based Async
' form whose lazily built delegate and private handler raise the matching Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is built only on the first Async call and is then reused by
        ' every later call of this operation on this instance, including calls that overlap.
        If (Me.OpenParentSoftwarePackageProcedureGroupListOperationCompleted Is Nothing) Then
            Me.OpenParentSoftwarePackageProcedureGroupListOperationCompleted = AddressOf Me.OnOpenParentSoftwarePackageProcedureGroupListOperationCompleted
        End If
        ' The values are listed in the order of the remote operation's parameters because the base
        ' class maps them onto the request by position. userState comes back untouched in the
        ' completed event, so overlapping calls can be told apart.
        Me.InvokeAsync("OpenParentSoftwarePackageProcedureGroupList", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageGroupPropertiesRequired}, Me.OpenParentSoftwarePackageProcedureGroupListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs the base class built for one finished InvokeAsync
    ''' call. Under the event-based async pattern it runs on the synchronization context captured
    ''' when the call started, if there was one.
    ''' </summary>
    Private Sub OnOpenParentSoftwarePackageProcedureGroupListOperationCompleted(ByVal arg As Object)
        ' Reads the hidden backing field VB creates for the event. With no handler attached, the
        ' call's results, error and cancellation flag are dropped without any notice.
        If (Not (Me.OpenParentSoftwarePackageProcedureGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed on unconverted, and the typed event args class reads
            ' the returned values from it. Error and Cancelled are forwarded as they are, so
            ' handlers can check them before touching the results.
            RaiseEvent OpenParentSoftwarePackageProcedureGroupListCompleted(Me, New OpenParentSoftwarePackageProcedureGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetParentSoftwarePackageProcedureGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetParentSoftwarePackageProcedureGroupsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageGroupPropertiesArray", IsNullable:=false)> SoftwarePackageGroupProperties()
        ' Blocks the calling thread until the reply arrives. The base class wraps the three values
        ' in a request element named after the operation, and a SOAP fault surfaces as a thrown
        ' SoapException rather than as a return value. listHandle and the count are plain Long, so
        ' both are sent on every call, even when zero.
        Dim results() As Object = Me.Invoke("GetParentSoftwarePackageProcedureGroups", New Object() {sessionId, listHandle, noOfParentSoftwarePackageGroups})
        ' The operation's only out value sits at index 0. The return array is marked nullable, so
        ' a nil or absent element gives Nothing rather than an empty array, and callers should
        ' test for Nothing before looping. Example: a reply holding three group records gives an
        ' array of length 3.
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetParentSoftwarePackageProcedureGroups(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking and returns the IAsyncResult that must later be
        ' handed to EndGetParentSoftwarePackageProcedureGroups. The callback, if one is given,
        ' runs once the reply is in.
        Return Me.BeginInvoke("GetParentSoftwarePackageProcedureGroups", New Object() {sessionId, listHandle, noOfParentSoftwarePackageGroups}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetParentSoftwarePackageProcedureGroups(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageGroupProperties()
        ' EndInvoke waits if the call has not finished and rethrows any fault or transport error
        ' from it, so failures appear here and not in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast and the Nothing case are the same as in the blocking form.
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long)
        ' Passes Nothing as userState, so when several of these calls are in flight, their
        ' completed events carry nothing to match them to their calls.
        Me.GetParentSoftwarePackageProcedureGroupsAsync(sessionId, listHandle, noOfParentSoftwarePackageGroups, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long, ByVal userState As Object)
        ' One-time delegate setup, shared by every later Async call of this operation.
        If (Me.GetParentSoftwarePackageProcedureGroupsOperationCompleted Is Nothing) Then
            Me.GetParentSoftwarePackageProcedureGroupsOperationCompleted = AddressOf Me.OnGetParentSoftwarePackageProcedureGroupsOperationCompleted
        End If
        ' Arguments go in the same order as the blocking and Begin forms send them.
        Me.InvokeAsync("GetParentSoftwarePackageProcedureGroups", New Object() {sessionId, listHandle, noOfParentSoftwarePackageGroups}, Me.GetParentSoftwarePackageProcedureGroupsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class's completion data into the typed
    ''' GetParentSoftwarePackageProcedureGroupsCompleted event.
    ''' </summary>
    Private Sub OnGetParentSoftwarePackageProcedureGroupsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the returned array and any error are discarded.
        If (Not (Me.GetParentSoftwarePackageProcedureGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the returned array at index 0 for the typed args to read.
            RaiseEvent GetParentSoftwarePackageProcedureGroupsCompleted(Me, New GetParentSoftwarePackageProcedureGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseParentSoftwarePackageProcedureGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The returned object array is empty for this operation and is ignored. Invoke is still
        ' needed to send the request and to throw if the server answers with a fault.
        Me.Invoke("CloseParentSoftwarePackageProcedureGroupList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseParentSoftwarePackageProcedureGroupList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the close request without blocking. Completion must still be collected with
        ' EndCloseParentSoftwarePackageProcedureGroupList.
        Return Me.BeginInvoke("CloseParentSoftwarePackageProcedureGroupList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseParentSoftwarePackageProcedureGroupList(ByVal asyncResult As System.IAsyncResult)
        ' Must be called even though nothing is returned, because only EndInvoke reports whether
        ' the close failed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Shortcut with Nothing as userState.
        Me.CloseParentSoftwarePackageProcedureGroupListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Builds the completion delegate once and keeps it for later close calls.
        If (Me.CloseParentSoftwarePackageProcedureGroupListOperationCompleted Is Nothing) Then
            Me.CloseParentSoftwarePackageProcedureGroupListOperationCompleted = AddressOf Me.OnCloseParentSoftwarePackageProcedureGroupListOperationCompleted
        End If
        ' Only the session id and handle are sent, and in that order.
        Me.InvokeAsync("CloseParentSoftwarePackageProcedureGroupList", New Object() {sessionId, listHandle}, Me.CloseParentSoftwarePackageProcedureGroupListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the completion of an asynchronous close into the
    ''' CloseParentSoftwarePackageProcedureGroupListCompleted event.
    ''' </summary>
    Private Sub OnCloseParentSoftwarePackageProcedureGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseParentSoftwarePackageProcedureGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Uses plain AsyncCompletedEventArgs because the operation returns no values, so
            ' handlers see only Error, Cancelled and UserState.
            RaiseEvent CloseParentSoftwarePackageProcedureGroupListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenParentSoftwareJobContainerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwareJobContainersSpecified As Boolean)
        ' Only the first three values are sent, because the ByRef parameters are outputs here. For
        ' a Sub, the base class returns just the out values, in the order of the ByRef parameters.
        Dim results() As Object = Me.Invoke("OpenParentSoftwareJobContainerList", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired})
        ' A nil or missing handle element arrives as Nothing, and CType turns it into a Long?
        ' without a value. HasValue must therefore be checked before .Value is passed as the Long
        ' handle of a later get or close call.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified parameters are marked XmlIgnore, so they are not elements of their own.
        ' The serializer sets each one to show whether the preceding element was present, and a
        ' Nothing entry converts to False.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total count follows the same rules as the handle. Example: an element holding 40
        ' gives HasValue True and Value 40, while an absent element leaves HasValue False.
        totalNoOfParentSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' Each index must stay in step with the ByRef parameter order. Reordering the parameters
        ' without reordering these casts would put values in the wrong variables or make a cast
        ' fail.
        totalNoOfParentSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenParentSoftwareJobContainerList(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes only the three inputs. All four outputs come back through the ByRef
        ' parameters of EndOpenParentSoftwareJobContainerList.
        Return Me.BeginInvoke("OpenParentSoftwareJobContainerList", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenParentSoftwareJobContainerList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfParentSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfParentSoftwareJobContainersSpecified As Boolean)
        ' EndInvoke yields the same four-entry array as the blocking call, so the unpacking below
        ' mirrors it and must change together with it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as in the blocking form: Nothing becomes a Long? without a value.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfParentSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' Index 3 is the presence flag for the total count.
        totalNoOfParentSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwareJobContainerListAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired)
        ' Shortcut with Nothing as userState.
        Me.OpenParentSoftwareJobContainerListAsync(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwareJobContainerListAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal userState As Object)
        ' Lazy, one-time delegate creation for this operation.
        If (Me.OpenParentSoftwareJobContainerListOperationCompleted Is Nothing) Then
            Me.OpenParentSoftwareJobContainerListOperationCompleted = AddressOf Me.OnOpenParentSoftwareJobContainerListOperationCompleted
        End If
        ' The outputs are not passed in, because they are only returned in the completion results.
        Me.InvokeAsync("OpenParentSoftwareJobContainerList", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, Me.OpenParentSoftwareJobContainerListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises OpenParentSoftwareJobContainerListCompleted once an asynchronous open finishes.
    ''' </summary>
    Private Sub OnOpenParentSoftwareJobContainerListOperationCompleted(ByVal arg As Object)
        ' No subscriber means the handle and count returned by the server are lost, with no other
        ' way to read them from this call.
        If (Not (Me.OpenParentSoftwareJobContainerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries all four out values in their response order for the typed args.
            RaiseEvent OpenParentSoftwareJobContainerListCompleted(Me, New OpenParentSoftwareJobContainerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetParentSoftwareJobContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetParentSoftwareJobContainersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerPropertiesArray", IsNullable:=false)> SoftwareJobContainerProperties()
        ' Same paging call shape as the group variant: a session id, a Long handle and a requested
        ' count, all sent by position.
        Dim results() As Object = Me.Invoke("GetParentSoftwareJobContainers", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers})
        ' Index 0 holds the container records, or Nothing when the reply carries a nil or absent
        ' array.
        Return CType(results(0),SoftwareJobContainerProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetParentSoftwareJobContainers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start; the IAsyncResult must be passed to
        ' EndGetParentSoftwareJobContainers.
        Return Me.BeginInvoke("GetParentSoftwareJobContainers", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetParentSoftwareJobContainers(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties()
        ' Any failure of the call is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Callers get the same possible Nothing as from the blocking call.
        Return CType(results(0),SoftwareJobContainerProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwareJobContainersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long)
        ' Shortcut with Nothing as userState.
        Me.GetParentSoftwareJobContainersAsync(sessionId, listHandle, noOfParentSoftwareJobContainers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwareJobContainersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwareJobContainers As Long, ByVal userState As Object)
        ' The completion delegate is created once and reused.
        If (Me.GetParentSoftwareJobContainersOperationCompleted Is Nothing) Then
            Me.GetParentSoftwareJobContainersOperationCompleted = AddressOf Me.OnGetParentSoftwareJobContainersOperationCompleted
        End If
        ' Argument order matches the blocking call.
        Me.InvokeAsync("GetParentSoftwareJobContainers", New Object() {sessionId, listHandle, noOfParentSoftwareJobContainers}, Me.GetParentSoftwareJobContainersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetParentSoftwareJobContainersCompleted after an asynchronous fetch finishes.
    ''' </summary>
    Private Sub OnGetParentSoftwareJobContainersOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the fetched records are discarded.
        If (Not (Me.GetParentSoftwareJobContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the record array at index 0 for the typed args.
            RaiseEvent GetParentSoftwareJobContainersCompleted(Me, New GetParentSoftwareJobContainersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseParentSoftwarePackageJobContainerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The operation name sent here is the one this method passes to Invoke; it need not match
        ' the naming of the open and get calls for container lists.
        Me.Invoke("CloseParentSoftwarePackageJobContainerList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseParentSoftwarePackageJobContainerList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking close; finish it with EndCloseParentSoftwarePackageJobContainerList.
        Return Me.BeginInvoke("CloseParentSoftwarePackageJobContainerList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseParentSoftwarePackageJobContainerList(ByVal asyncResult As System.IAsyncResult)
        ' Needed to learn whether the close failed, because EndInvoke rethrows any error.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwarePackageJobContainerListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Shortcut with Nothing as userState.
        Me.CloseParentSoftwarePackageJobContainerListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwarePackageJobContainerListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The delegate is built on first use only.
        If (Me.CloseParentSoftwarePackageJobContainerListOperationCompleted Is Nothing) Then
            Me.CloseParentSoftwarePackageJobContainerListOperationCompleted = AddressOf Me.OnCloseParentSoftwarePackageJobContainerListOperationCompleted
        End If
        ' Sends just the session id and the handle.
        Me.InvokeAsync("CloseParentSoftwarePackageJobContainerList", New Object() {sessionId, listHandle}, Me.CloseParentSoftwarePackageJobContainerListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reports an asynchronous close through CloseParentSoftwarePackageJobContainerListCompleted.
    ''' </summary>
    Private Sub OnCloseParentSoftwarePackageJobContainerListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseParentSoftwarePackageJobContainerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There is no return value, so only Error, Cancelled and UserState reach the handler.
            RaiseEvent CloseParentSoftwarePackageJobContainerListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageGroupSoftwarePackageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        ' Sends the session id, the group id and the properties selector, and gets back the handle
        ' and total package count with their presence flags.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageGroupSoftwarePackageList", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired})
        ' A missing handle gives a Long? without a value, which must be checked before paging.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' False when the reply had no handle element, including when the entry is Nothing.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total number of packages in the opened list, converted in the same way as the
        ' handle.
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        ' The attribute order on this parameter differs from the others, but both attributes still
        ' apply, so it is handled the same way.
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePackageGroupSoftwarePackageList(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the group package open; outputs come back through
        ' EndOpenSoftwarePackageGroupSoftwarePackageList.
        Return Me.BeginInvoke("OpenSoftwarePackageGroupSoftwarePackageList", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwarePackageGroupSoftwarePackageList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        ' The four-entry result array has the same layout as in the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the handle, and index 1 is its presence flag.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Index 2 is the total count, and index 3 is its presence flag.
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageGroupSoftwarePackageListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired)
        ' Shortcut with Nothing as userState.
        Me.OpenSoftwarePackageGroupSoftwarePackageListAsync(sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageGroupSoftwarePackageListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal userState As Object)
        ' Lazy, one-time delegate creation.
        If (Me.OpenSoftwarePackageGroupSoftwarePackageListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageGroupSoftwarePackageListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageGroupSoftwarePackageListOperationCompleted
        End If
        ' Argument order matches the blocking form.
        Me.InvokeAsync("OpenSoftwarePackageGroupSoftwarePackageList", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired}, Me.OpenSoftwarePackageGroupSoftwarePackageListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises OpenSoftwarePackageGroupSoftwarePackageListCompleted with the four out values.
    ''' </summary>
    Private Sub OnOpenSoftwarePackageGroupSoftwarePackageListOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the returned handle and count are dropped.
        If (Not (Me.OpenSoftwarePackageGroupSoftwarePackageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes to the typed args unconverted.
            RaiseEvent OpenSoftwarePackageGroupSoftwarePackageListCompleted(Me, New OpenSoftwarePackageGroupSoftwarePackageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageGroupSoftwarePackages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageGroupSoftwarePackagesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackagePropertiesArray", IsNullable:=false)> SoftwarePackageProperties()
        ' Requests up to noOfSoftwarePackages package records for the given handle and blocks
        ' until the reply arrives.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageGroupSoftwarePackages", New Object() {sessionId, listHandle, noOfSoftwarePackages})
        ' Returns the package records from index 0, or Nothing for a nil or absent array.
        Return CType(results(0),SoftwarePackageProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageGroupSoftwarePackages(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the same fetch; the IAsyncResult must go to
        ' EndGetSoftwarePackageGroupSoftwarePackages.
        Return Me.BeginInvoke("GetSoftwarePackageGroupSoftwarePackages", New Object() {sessionId, listHandle, noOfSoftwarePackages}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageGroupSoftwarePackages(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties()
        ' Rethrows any fault or transport error from the fetch.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast and the possible Nothing are the same as in the blocking form.
        Return CType(results(0),SoftwarePackageProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackagesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long)
        ' Forwards to the four-argument overload with Nothing as userState, so overlapping fetches
        ' cannot be told apart in their completed events.
        Me.GetSoftwarePackageGroupSoftwarePackagesAsync(sessionId, listHandle, noOfSoftwarePackages, Nothing)
    End Sub
    
End Class
