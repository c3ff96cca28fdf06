' Client-side SOAP proxy calls that list software policies and software jobs, and that create,
' change and read software jobs, built on SoapHttpClientProtocol. Each operation is offered three
' ways: a blocking method that calls Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and
' Async overloads that call InvokeAsync and later raise a Completed event through a private
' callback. All three forms pass the same operation name string and an object array whose order
' must match the blocking method's parameters, because the base class finds that method by name to
' read its SOAP and XML serialization attributes. Each operation keeps one completion delegate
' field, created on first use and then reused, and the caller's userState comes back in the event
' arguments. The CType casts on result arrays are checked only at run time.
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
    Public Overloads Sub EndOpenSoftwarePolicyList3(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        ' EndInvoke waits for the call started with this asyncResult, rethrows any fault or
        ' transport error from that call, and returns the reply's out values in the order the
        ' operation declares them, so the IAsyncResult must come from the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 holds the list handle; if the slot is Nothing, the nullable ends up empty rather
        ' than zero.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Each nullable value is paired with a Boolean that follows the XmlSerializer Specified
        ' convention, which reports whether the element was present in the reply, so check the
        ' flag before using the value.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Slots 2 and 3 repeat the value-plus-flag pair for the policy count; the fixed indexes
        ' tie this code to the order of the response parameters.
        totalNoOfSoftwarePolicies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicyList3Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3)
        ' Passes Nothing as userState, so a handler cannot tell several concurrent calls made
        ' through this overload apart by their state.
        Me.OpenSoftwarePolicyList3Async(sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicyList3Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3, ByVal userState As Object)
        ' The completion delegate is created only once and cached in the field, so repeated calls
        ' reuse one delegate instead of allocating a new one each time.
        If (Me.OpenSoftwarePolicyList3OperationCompleted Is Nothing) Then
            Me.OpenSoftwarePolicyList3OperationCompleted = AddressOf Me.OnOpenSoftwarePolicyList3OperationCompleted
        End If
        ' InvokeAsync returns at once. The array must keep the request order of sessionId, policy
        ' ID and the required-properties object, and the cached delegate runs when the reply or an
        ' error arrives.
        Me.InvokeAsync("OpenSoftwarePolicyList3", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3}, Me.OpenSoftwarePolicyList3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback given to InvokeAsync; arg is the InvokeCompletedEventArgs that the base class
    ''' builds, which is why the cast below is safe to make.
    ''' </summary>
    Private Sub OnOpenSoftwarePolicyList3OperationCompleted(ByVal arg As Object)
        ' The hidden VB event backing field is Nothing while no handler is attached; in that case
        ' the reply is dropped without building any event arguments.
        If (Not (Me.OpenSoftwarePolicyList3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler must
            ' check Error and Cancelled itself before using the results.
            RaiseEvent OpenSoftwarePolicyList3Completed(Me, New OpenSoftwarePolicyList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePoliciesResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicies3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwarePolicyProperties3", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyProperties3", IsNullable:=false)> SoftwarePolicyProperties3()
        ' Invoke looks up this method by the name string to find its serialization attributes, so
        ' the string and the method name must stay equal. listHandle and the count are Long and
        ' are always written, while sessionId may be sent as a nil element. listHandle has the
        ' same Long type as the handle that EndOpenSoftwarePolicyList3 returns as a nullable, so a
        ' caller unwraps that handle first.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicies3", New Object() {sessionId, listHandle, noOfSoftwarePolicies})
        ' The array attribute allows a nil reply, so the result can be Nothing as well as an empty
        ' or filled array; the item elements are declared non-nillable.
        Return CType(results(0),SoftwarePolicyProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePolicies3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns an IAsyncResult at once. The optional callback runs when the call completes and
        ' should pass that result to EndGetSoftwarePolicies3.
        Return Me.BeginInvoke("GetSoftwarePolicies3", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePolicies3(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyProperties3()
        ' Errors from the remote call surface here rather than at Begin time, because EndInvoke
        ' rethrows them.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same cast as the blocking form, so Nothing is again a possible result.
        Return CType(results(0),SoftwarePolicyProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicies3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long)
        ' Delegates with userState set to Nothing; the Completed event then carries no caller
        ' state.
        Me.GetSoftwarePolicies3Async(sessionId, listHandle, noOfSoftwarePolicies, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicies3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal userState As Object)
        ' Lazily binds the callback once per proxy instance; the same field is reused for every
        ' later paging call.
        If (Me.GetSoftwarePolicies3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicies3OperationCompleted = AddressOf Me.OnGetSoftwarePolicies3OperationCompleted
        End If
        ' The three values go in the same order as the blocking method's parameters, so they are
        ' serialized by its attributes.
        Me.InvokeAsync("GetSoftwarePolicies3", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, Me.GetSoftwarePolicies3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnGetSoftwarePolicies3OperationCompleted(ByVal arg As Object)
        ' Skips the work when nobody listens to GetSoftwarePolicies3Completed.
        If (Not (Me.GetSoftwarePolicies3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object takes the raw Results array, from which the policy array is
            ' later read.
            RaiseEvent GetSoftwarePolicies3Completed(Me, New GetSoftwarePolicies3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateInstallSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createInstallSoftwareJobOrderProperties3 As CreateInstallSoftwareJobOrderProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarejobContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' Six values go out in declared order. String and object parameters marked nillable are
        ' written as xsi:nil elements when Nothing instead of being left out, and both ID arrays
        ' are written with item elements named stringElements. The targets are the container, the
        ' unit groups and the units.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties3, softwarejobContainerId, unitGroupIds, unitIds})
        ' The new job ID comes back in slot 0; its element is nillable, so Nothing is a possible
        ' reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateInstallSoftwareJob3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderProperties3 As CreateInstallSoftwareJobOrderProperties3, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same six values plus callback and state; they are serialized with the
        ' attributes of CreateInstallSoftwareJob3 because both share the operation name.
        Return Me.BeginInvoke("CreateInstallSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties3, softwarejobContainerId, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateInstallSoftwareJob3(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for and unwraps the reply of the matching Begin call; faults are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the job ID string, which may be Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderProperties3 As CreateInstallSoftwareJobOrderProperties3, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        ' Overload without state, which forwards Nothing as userState.
        Me.CreateInstallSoftwareJob3Async(sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties3, softwarejobContainerId, unitGroupIds, unitIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderProperties3 As CreateInstallSoftwareJobOrderProperties3, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        ' The delegate for this operation is cached separately from the other operations, so each
        ' Completed event is raised only for its own operation.
        If (Me.CreateInstallSoftwareJob3OperationCompleted Is Nothing) Then
            Me.CreateInstallSoftwareJob3OperationCompleted = AddressOf Me.OnCreateInstallSoftwareJob3OperationCompleted
        End If
        ' The argument order must match CreateInstallSoftwareJob3, including both arrays, either
        ' of which may be Nothing.
        Me.InvokeAsync("CreateInstallSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties3, softwarejobContainerId, unitGroupIds, unitIds}, Me.CreateInstallSoftwareJob3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion data into the typed CreateInstallSoftwareJob3Completed event.
    ''' </summary>
    Private Sub OnCreateInstallSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' Without subscribers the job ID from the reply is discarded.
        If (Not (Me.CreateInstallSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The job ID is read later from the forwarded Results array.
            RaiseEvent CreateInstallSoftwareJob3Completed(Me, New CreateInstallSoftwareJob3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateInstallSoftwareJobInSoftwarePolicyResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJobInSoftwarePolicy3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createInstallSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' Unlike CreateInstallSoftwareJob3, this sends no container, group or unit targets. The
        ' job is linked only to softwarePolicyId, and its order properties use the policy-specific
        ' type.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties3, softwarePolicyId})
        ' Returns the created job's ID, which the nillable reply element allows to be Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateInstallSoftwareJobInSoftwarePolicy3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the four values in the order of the blocking method; completion is reported
        ' through callback.
        Return Me.BeginInvoke("CreateInstallSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties3, softwarePolicyId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateInstallSoftwareJobInSoftwarePolicy3(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke must receive the IAsyncResult from
        ' BeginCreateInstallSoftwareJobInSoftwarePolicy3.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 is the only result of this operation.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyId As String)
        ' Forwards with Nothing as userState.
        Me.CreateInstallSoftwareJobInSoftwarePolicy3Async(sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties3, softwarePolicyId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyId As String, ByVal userState As Object)
        ' Creates the completion delegate only on the first asynchronous call of this operation.
        If (Me.CreateInstallSoftwareJobInSoftwarePolicy3OperationCompleted Is Nothing) Then
            Me.CreateInstallSoftwareJobInSoftwarePolicy3OperationCompleted = AddressOf Me.OnCreateInstallSoftwareJobInSoftwarePolicy3OperationCompleted
        End If
        ' The name string selects the operation's metadata, so it must match the blocking method's
        ' name.
        Me.InvokeAsync("CreateInstallSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties3, softwarePolicyId}, Me.CreateInstallSoftwareJobInSoftwarePolicy3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class once the policy job request completes.
    ''' </summary>
    Private Sub OnCreateInstallSoftwareJobInSoftwarePolicy3OperationCompleted(ByVal arg As Object)
        ' Event arguments are built only if a handler is attached.
        If (Not (Me.CreateInstallSoftwareJobInSoftwarePolicy3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results together with error, cancellation and state for the typed
            ' event.
            RaiseEvent CreateInstallSoftwareJobInSoftwarePolicy3Completed(Me, New CreateInstallSoftwareJobInSoftwarePolicy3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwareJobProperties3 As SetSoftwareJobProperties3)
        ' This operation has no reply value, so Invoke's result array is ignored and success means
        ' only that no exception was thrown.
        Me.Invoke("SetSoftwareJob3", New Object() {sessionId, softwareJobId, setSoftwareJobProperties3})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwareJob3(ByVal sessionId As String, ByVal softwareJobId As String, ByVal setSoftwareJobProperties3 As SetSoftwareJobProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the job ID and the new properties without blocking.
        Return Me.BeginInvoke("SetSoftwareJob3", New Object() {sessionId, softwareJobId, setSoftwareJobProperties3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwareJob3(ByVal asyncResult As System.IAsyncResult)
        ' Still needed even though nothing is returned, because only EndInvoke reports a failure
        ' of the call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal setSoftwareJobProperties3 As SetSoftwareJobProperties3)
        ' Forwards with Nothing as userState.
        Me.SetSoftwareJob3Async(sessionId, softwareJobId, setSoftwareJobProperties3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal setSoftwareJobProperties3 As SetSoftwareJobProperties3, ByVal userState As Object)
        ' Caches the callback for the update operation.
        If (Me.SetSoftwareJob3OperationCompleted Is Nothing) Then
            Me.SetSoftwareJob3OperationCompleted = AddressOf Me.OnSetSoftwareJob3OperationCompleted
        End If
        ' The order is sessionId, softwareJobId, then the properties object.
        Me.InvokeAsync("SetSoftwareJob3", New Object() {sessionId, softwareJobId, setSoftwareJobProperties3}, Me.SetSoftwareJob3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the update operation, which has no result.
    ''' </summary>
    Private Sub OnSetSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' Returns early in effect when no handler is attached.
        If (Not (Me.SetSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no reply data, the plain AsyncCompletedEventArgs is raised, carrying only
            ' error, cancellation and state.
            RaiseEvent SetSoftwareJob3Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("softwareJobProperties3", IsNullable:=true)> SoftwareJobProperties3
        ' The request uses the SoftwareJobPropertiesRequired type without the 3 suffix, while the
        ' reply is deserialized as SoftwareJobProperties3.
        Dim results() As Object = Me.Invoke("GetSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired})
        ' The reply element is nillable, so the returned object can be Nothing.
        Return CType(results(0),SoftwareJobProperties3)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJob3(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the single-job read and returns without waiting.
        Return Me.BeginInvoke("GetSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJob3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties3
        ' Rethrows any fault from the read started by BeginGetSoftwareJob3.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts slot 0 to the version-3 properties type.
        Return CType(results(0),SoftwareJobProperties3)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired)
        ' Forwards with Nothing as userState.
        Me.GetSoftwareJob3Async(sessionId, softwareJobId, softwareJobPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal userState As Object)
        ' Lazily binds the completion callback for the single-job read.
        If (Me.GetSoftwareJob3OperationCompleted Is Nothing) Then
            Me.GetSoftwareJob3OperationCompleted = AddressOf Me.OnGetSoftwareJob3OperationCompleted
        End If
        ' Uses the same three-value order as GetSoftwareJob3.
        Me.InvokeAsync("GetSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired}, Me.GetSoftwareJob3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for the asynchronous single-job read.
    ''' </summary>
    Private Sub OnGetSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when there is no subscriber.
        If (Not (Me.GetSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The job properties stay inside Results until the typed args object reads them.
            RaiseEvent GetSoftwareJob3Completed(Me, New GetSoftwareJob3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobsResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobs3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobProperties3", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobProperties3", IsNullable:=false)> SoftwareJobProperties3()
        ' Has the same paging shape as GetSoftwarePolicies3 but for jobs; the handle and count are
        ' sent as given, with no check on this side.
        Dim results() As Object = Me.Invoke("GetSoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' The array reply is nillable, so check for Nothing before iterating.
        Return CType(results(0),SoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobs3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the job-page request without blocking.
        Return Me.BeginInvoke("GetSoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobs3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties3()
        ' Unwraps the reply of the matching BeginGetSoftwareJobs3 call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result may be Nothing, empty or filled, as with the blocking form.
        Return CType(results(0),SoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobs3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        ' Forwards with Nothing as userState.
        Me.GetSoftwareJobs3Async(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobs3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        ' Caches the callback for the job paging operation.
        If (Me.GetSoftwareJobs3OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobs3OperationCompleted = AddressOf Me.OnGetSoftwareJobs3OperationCompleted
        End If
        ' The order is sessionId, listHandle, then the job count.
        Me.InvokeAsync("GetSoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwareJobs3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a job page request finishes.
    ''' </summary>
    Private Sub OnGetSoftwareJobs3OperationCompleted(ByVal arg As Object)
        ' Drops the page when no handler is attached.
        If (Not (Me.GetSoftwareJobs3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw results for the typed args to read the job array from.
            RaiseEvent GetSoftwareJobs3Completed(Me, New GetSoftwareJobs3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobContainerSoftwareJobsResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainerSoftwareJobs3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwareJobProperties3", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobProperties3", IsNullable:=true)> SoftwareJobProperties3()
        ' Has the same request and reply shape as GetSoftwareJobs3 but a different operation name,
        ' so the service decides what the handle refers to. The return attributes are listed in a
        ' different order, which has no effect on serialization.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainerSoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' Returns the job array, which can be Nothing because the array element is nillable.
        Return CType(results(0),SoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainerSoftwareJobs3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the container job listing; pair it with
        ' EndGetSoftwareJobContainerSoftwareJobs3.
        Return Me.BeginInvoke("GetSoftwareJobContainerSoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainerSoftwareJobs3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties3()
        ' Faults from the container listing are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same cast and the same possibility of Nothing as the blocking call.
        Return CType(results(0),SoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainerSoftwareJobs3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        ' Forwards with Nothing as userState.
        Me.GetSoftwareJobContainerSoftwareJobs3Async(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainerSoftwareJobs3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        ' Creates this operation's completion delegate once.
        If (Me.GetSoftwareJobContainerSoftwareJobs3OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainerSoftwareJobs3OperationCompleted = AddressOf Me.OnGetSoftwareJobContainerSoftwareJobs3OperationCompleted
        End If
        ' The cached delegate later receives the result of this container listing call.
        Me.InvokeAsync("GetSoftwareJobContainerSoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwareJobContainerSoftwareJobs3OperationCompleted, userState)
    End Sub
    
End Class
