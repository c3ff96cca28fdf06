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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSystemGroupUUID(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal systemGroup As SystemGroup) As <System.Xml.Serialization.XmlElementAttribute("systemGroupUUID", IsNullable:=true)> String
        ' The wrapped document style sends each parameter as a child element named after the
        ' parameter, inside an element named after the method in the request namespace.
        ' Renaming sessionId or systemGroup therefore changes the message on the wire. Invoke
        ' looks up the method by the name in the string and pairs the array values with its
        ' parameters by position. The name must match this method, and the order must match
        ' its parameter list. systemGroup has no nullable mark, so Nothing is left out of the
        ' request rather than sent as nil.
        Dim results() As Object = Me.Invoke("GetSystemGroupUUID", New Object() {sessionId, systemGroup})
        ' The response holds one element, systemGroupUUID, so results has a single value, and
        ' a nil element comes back as Nothing. A SOAP fault is thrown from Invoke as a
        ' SoapException and never reaches this line.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSystemGroupUUID(ByVal sessionId As String, ByVal systemGroup As SystemGroup, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke sends the same wrapped request as GetSystemGroupUUID but returns at once.
        ' The callback runs on a worker thread rather than in the caller's synchronization
        ' context, and asyncState comes back as AsyncState on the returned IAsyncResult, so a
        ' caller can tell its own calls apart there.
        Return Me.BeginInvoke("GetSystemGroupUUID", New Object() {sessionId, systemGroup}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSystemGroupUUID(ByVal asyncResult As System.IAsyncResult) As String
        ' asyncResult must be the one that BeginGetSystemGroupUUID returned. A SOAP fault or
        ' transport error from the call is thrown here, not from the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' If the response has not arrived yet, EndInvoke blocks until it does. Calling it straight
        ' after the Begin method therefore behaves like the synchronous call. results(0) holds the
        ' single systemGroupUUID value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSystemGroupUUIDAsync(ByVal sessionId As String, ByVal systemGroup As SystemGroup)
        ' With Nothing as userState, the call cannot be targeted by CancelAsync or told apart
        ' from other calls of this operation in the completed event.
        Me.GetSystemGroupUUIDAsync(sessionId, systemGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSystemGroupUUIDAsync(ByVal sessionId As String, ByVal systemGroup As SystemGroup, ByVal userState As Object)
        ' The delegate is created on the first event-based call and reused by every later one,
        ' so repeated calls allocate no new delegate.
        If (Me.GetSystemGroupUUIDOperationCompleted Is Nothing) Then
            ' AddressOf binds the callback to this client instance, so a completion always raises
            ' the event on the client that started the call.
            Me.GetSystemGroupUUIDOperationCompleted = AddressOf Me.OnGetSystemGroupUUIDOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion
        ' callback runs there, for example on the UI thread of a form. A userState that is not
        ' Nothing must be unique among calls still pending, or InvokeAsync throws. It is also
        ' the token CancelAsync takes to cancel this call.
        Me.InvokeAsync("GetSystemGroupUUID", New Object() {sessionId, systemGroup}, Me.GetSystemGroupUUIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this once for each GetSystemGroupUUIDAsync call, whether the request
    ''' succeeded, failed or was cancelled. It turns that generic completion into this operation's
    ''' own typed event.
    ''' </summary>
    Private Sub OnGetSystemGroupUUIDOperationCompleted(ByVal arg As Object)
        ' VB keeps the handler list in the hidden GetSystemGroupUUIDCompletedEvent field.
        ' Checking it first skips building the event args when no handler is attached, since
        ' RaiseEvent would do nothing anyway.
        If (Not (Me.GetSystemGroupUUIDCompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs that InvokeAsync passes to the callback.
            ' Results only holds a value when Error is Nothing and Cancelled is False.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged. A handler matches a
            ' completion to its request by comparing UserState with the userState it gave to
            ' GetSystemGroupUUIDAsync.
            RaiseEvent GetSystemGroupUUIDCompleted(Me, New GetSystemGroupUUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ResetTimeout(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String)
        ' No result is read. A fault still surfaces as an exception, which is the only failure
        ' signal the caller gets.
        Me.Invoke("ResetTimeout", New Object() {sessionId})
    End Sub
    
    '''<remarks/>
    Public Function BeginResetTimeout(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin/End pair raises none of the client's completed events. The caller learns the
        ' outcome only through the callback or EndResetTimeout.
        Return Me.BeginInvoke("ResetTimeout", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndResetTimeout(ByVal asyncResult As System.IAsyncResult)
        ' The returned array is discarded because ResetTimeout has no response value.
        ' EndResetTimeout must still be called, because that is where a fault or transport error
        ' from the request is raised.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResetTimeoutAsync(ByVal sessionId As String)
        ' Calls made through this overload all report a Nothing UserState. If two of them are
        ' pending, the completed event cannot say which one finished.
        Me.ResetTimeoutAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResetTimeoutAsync(ByVal sessionId As String, ByVal userState As Object)
        ' Each operation keeps its own callback field. This check and the assignment below concern
        ' only ResetTimeout and leave the other operations' fields untouched.
        If (Me.ResetTimeoutOperationCompleted Is Nothing) Then
            ' The callback turns the framework's completion into the ResetTimeoutCompleted event.
            Me.ResetTimeoutOperationCompleted = AddressOf Me.OnResetTimeoutOperationCompleted
        End If
        ' The one-element array matches ResetTimeout's single parameter. The call returns without
        ' waiting, and the outcome arrives only through the completion callback.
        Me.InvokeAsync("ResetTimeout", New Object() {sessionId}, Me.ResetTimeoutOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs in the synchronization context that InvokeAsync captured, after the ResetTimeout
    ''' call finishes, fails or is cancelled.
    ''' </summary>
    Private Sub OnResetTimeoutOperationCompleted(ByVal arg As Object)
        ' With no subscriber the completion is dropped, Error included. A failed ResetTimeoutAsync
        ' is only noticed when a handler is attached.
        If (Not (Me.ResetTimeoutCompletedEvent) Is Nothing) Then
            ' The cast works because this method is reached as InvokeAsync's callback, and the
            ' framework passes an InvokeCompletedEventArgs as its argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ResetTimeout returns no value, so the plain AsyncCompletedEventArgs carries only
            ' the error, the cancellation flag and the user state.
            RaiseEvent ResetTimeoutCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJobInSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("createInstallSoftwareJobInSoftwarePolicy", IsNullable:=true)> String
        ' Every parameter here is marked nullable, so a Nothing properties object or ID is
        ' sent as a nil element rather than omitted.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId})
        ' The value comes from the createInstallSoftwareJobInSoftwarePolicy response element.
        ' A nil element maps to Nothing, so callers cannot assume a non-empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateInstallSoftwareJobInSoftwarePolicy(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array holds the four request values in parameter order. callback and asyncState are
        ' kept out of it because they steer the call rather than travel in the message.
        Return Me.BeginInvoke("CreateInstallSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateInstallSoftwareJobInSoftwarePolicy(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits for the job-creation response if it is still pending, then returns the
        ' deserialized response values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the only entry, because the response wrapper holds one element. The string is
        ' returned as is, with no check for an empty value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String)
        ' Passing Nothing as userState leaves the completed event unable to tell job requests
        ' apart when several run at once. Use the five-argument overload to tag them.
        Me.CreateInstallSoftwareJobInSoftwarePolicyAsync(sessionId, softwarePackageProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal userState As Object)
        ' The field starts as Nothing. After the first call it keeps pointing at the same handler
        ' for the life of this client.
        If (Me.CreateInstallSoftwareJobInSoftwarePolicyOperationCompleted Is Nothing) Then
            ' The handler assigned here is the one that raises
            ' CreateInstallSoftwareJobInSoftwarePolicyCompleted.
            Me.CreateInstallSoftwareJobInSoftwarePolicyOperationCompleted = AddressOf Me.OnCreateInstallSoftwareJobInSoftwarePolicyOperationCompleted
        End If
        ' The four values go in the same order as in the synchronous call. The method returns
        ' without waiting for the response, and the job ID reaches the caller only through the
        ' completed event.
        Me.InvokeAsync("CreateInstallSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, Me.CreateInstallSoftwareJobInSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once per CreateInstallSoftwareJobInSoftwarePolicyAsync call, in the context
    ''' captured when that call was made.
    ''' </summary>
    Private Sub OnCreateInstallSoftwareJobInSoftwarePolicyOperationCompleted(ByVal arg As Object)
        ' When nothing listens, the event args are not built. The job ID the server returned for
        ' that call is then never seen by the program.
        If (Not (Me.CreateInstallSoftwareJobInSoftwarePolicyCompletedEvent) Is Nothing) Then
            ' The cast relies on the framework passing an InvokeCompletedEventArgs to every
            ' InvokeAsync callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is handed on as the whole array from the one-element response, together with
            ' the error, the cancel flag and the caller's state.
            RaiseEvent CreateInstallSoftwareJobInSoftwarePolicyCompleted(Me, New CreateInstallSoftwareJobInSoftwarePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateActivateSoftwareJobInSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("createActivateSoftwareJobInSoftwarePolicy", IsNullable:=true)> String
        ' The install procedure ID sits between the package procedure ID and the properties.
        ' If the array order drifts from the parameter list, values are serialized under the
        ' wrong element names or fail on a type mismatch.
        Dim results() As Object = Me.Invoke("CreateActivateSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId})
        ' Nothing comes back when the createActivateSoftwareJobInSoftwarePolicy element is nil.
        ' Check for it before using the value as a job ID.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateActivateSoftwareJobInSoftwarePolicy(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' These are the same five values, in the same order, as the synchronous form. Only
        ' callback and asyncState are extra, and they stay outside the message array.
        Return Me.BeginInvoke("CreateActivateSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateActivateSoftwareJobInSoftwarePolicy(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks the calling thread while the activate-job response is still pending. Calling it
        ' right after the Begin method gives up the benefit of the asynchronous form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast matches the String type declared for the
        ' createActivateSoftwareJobInSoftwarePolicy response element.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String)
        ' Forwards with a Nothing userState, so the completion reports UserState as Nothing and
        ' cannot be cancelled by token.
        Me.CreateActivateSoftwareJobInSoftwarePolicyAsync(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal userState As Object)
        ' Lazy creation, as for the other operations. This field serves only the activate-job
        ' operation.
        If (Me.CreateActivateSoftwareJobInSoftwarePolicyOperationCompleted Is Nothing) Then
            ' The handler assigned here raises CreateActivateSoftwareJobInSoftwarePolicyCompleted.
            Me.CreateActivateSoftwareJobInSoftwarePolicyOperationCompleted = AddressOf Me.OnCreateActivateSoftwareJobInSoftwarePolicyOperationCompleted
        End If
        ' The array order must follow the parameter list. For example, with the IDs "P1" and "I1",
        ' swapping the second and third entries would send P1 as softwarePackageInstallProcedureId
        ' and I1 as softwarePackageProcedureId. Both are strings, so the client raises no error.
        Me.InvokeAsync("CreateActivateSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, Me.CreateActivateSoftwareJobInSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once for each activate-job request started through InvokeAsync, whatever the
    ''' outcome.
    ''' </summary>
    Private Sub OnCreateActivateSoftwareJobInSoftwarePolicyOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the result and any error of this call are dropped.
        If (Not (Me.CreateActivateSoftwareJobInSoftwarePolicyCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes its callback an InvokeCompletedEventArgs, so this cast
            ' matches what arrives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array is passed to the operation's own event args, next to the
            ' error, the cancel flag and the user state.
            RaiseEvent CreateActivateSoftwareJobInSoftwarePolicyCompleted(Me, New CreateActivateSoftwareJobInSoftwarePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateConfigureSoftwareJobInSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("createConfigureSoftwareJobInSoftwarePolicy", IsNullable:=true)> String
        ' Activate, configure and uninstall send the same five values in the same order. Only the
        ' method name string and the response element differ, so copying code between them
        ' requires changing both.
        Dim results() As Object = Me.Invoke("CreateConfigureSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId})
        ' Returns whatever the createConfigureSoftwareJobInSoftwarePolicy element held, Nothing
        ' included.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateConfigureSoftwareJobInSoftwarePolicy(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the configure-job request without waiting. asyncState is returned to the
        ' caller through the IAsyncResult and is not sent to the server.
        Return Me.BeginInvoke("CreateConfigureSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateConfigureSoftwareJobInSoftwarePolicy(ByVal asyncResult As System.IAsyncResult) As String
        ' A server fault for the configure-job request is raised from this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The single response value is taken from index 0 and cast to the declared String return
        ' type.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String)
        ' With no userState, completions of this overload carry Nothing and cannot be paired with
        ' their requests.
        Me.CreateConfigureSoftwareJobInSoftwarePolicyAsync(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal userState As Object)
        ' The callback field for configure jobs is filled on first use and reused afterward.
        If (Me.CreateConfigureSoftwareJobInSoftwarePolicyOperationCompleted Is Nothing) Then
            ' Points the field at the handler that raises
            ' CreateConfigureSoftwareJobInSoftwarePolicyCompleted.
            Me.CreateConfigureSoftwareJobInSoftwarePolicyOperationCompleted = AddressOf Me.OnCreateConfigureSoftwareJobInSoftwarePolicyOperationCompleted
        End If
        ' The values keep the same five-element order as the synchronous call. The method returns
        ' at once, and the result comes only through the completed event.
        Me.InvokeAsync("CreateConfigureSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, Me.CreateConfigureSoftwareJobInSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called in the captured synchronization context when a configure-job request ends, fails or
    ''' is cancelled.
    ''' </summary>
    Private Sub OnCreateConfigureSoftwareJobInSoftwarePolicyOperationCompleted(ByVal arg As Object)
        ' The event args are built only when at least one handler is attached to the configure-job
        ' event.
        If (Not (Me.CreateConfigureSoftwareJobInSoftwarePolicyCompletedEvent) Is Nothing) Then
            ' The argument is the framework's InvokeCompletedEventArgs for this call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The response array, the error, the cancel flag and the user state pass on unchanged
            ' to the configure-job event args.
            RaiseEvent CreateConfigureSoftwareJobInSoftwarePolicyCompleted(Me, New CreateConfigureSoftwareJobInSoftwarePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUninstallSoftwareJobInSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("createUninstallSoftwareJobInSoftwarePolicy", IsNullable:=true)> String
        ' Invoke uses the method name string to find this method's SOAP attributes and parameter
        ' metadata. A string naming another operation would send that operation's request with
        ' these values.
        Dim results() As Object = Me.Invoke("CreateUninstallSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId})
        ' Returns the createUninstallSoftwareJobInSoftwarePolicy element's value, or Nothing when
        ' it is nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUninstallSoftwareJobInSoftwarePolicy(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the uninstall-job request and returns at once. The callback is not run in
        ' the caller's synchronization context.
        Return Me.BeginInvoke("CreateUninstallSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUninstallSoftwareJobInSoftwarePolicy(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the uninstall-job response if needed, and raises any fault the request
        ' produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The one response value sits at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String)
        ' Delegates with a Nothing userState, so the completion cannot be told apart from other
        ' pending uninstall-job calls.
        Me.CreateUninstallSoftwareJobInSoftwarePolicyAsync(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal userState As Object)
        ' The field is created on the first event-based uninstall call and reused for every later
        ' one.
        If (Me.CreateUninstallSoftwareJobInSoftwarePolicyOperationCompleted Is Nothing) Then
            ' The handler assigned here raises
            ' CreateUninstallSoftwareJobInSoftwarePolicyCompleted.
            Me.CreateUninstallSoftwareJobInSoftwarePolicyOperationCompleted = AddressOf Me.OnCreateUninstallSoftwareJobInSoftwarePolicyOperationCompleted
        End If
        ' Same five values in the same order as the synchronous uninstall call. The result arrives
        ' through the completed event.
        Me.InvokeAsync("CreateUninstallSoftwareJobInSoftwarePolicy", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties, softwarePolicyId}, Me.CreateUninstallSoftwareJobInSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per uninstall-job request started through InvokeAsync, in the caller's captured
    ''' context.
    ''' </summary>
    Private Sub OnCreateUninstallSoftwareJobInSoftwarePolicyOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the uninstall job ID and any error are not reported anywhere.
        If (Not (Me.CreateUninstallSoftwareJobInSoftwarePolicyCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is forwarded with the error, the cancel flag and the user
            ' state.
            RaiseEvent CreateUninstallSoftwareJobInSoftwarePolicyCompleted(Me, New CreateUninstallSoftwareJobInSoftwarePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetTimeoutValue(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setTimeoutProperties As SetTimeoutProperties)
        ' The properties object is serialized during this synchronous call, so changes made to
        ' it after the call returns do not affect the request.
        Me.Invoke("SetTimeoutValue", New Object() {sessionId, setTimeoutProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetTimeoutValue(ByVal sessionId As String, ByVal setTimeoutProperties As SetTimeoutProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' SetTimeoutValue returns nothing, so the IAsyncResult serves only for waiting, the
        ' callback and EndSetTimeoutValue.
        Return Me.BeginInvoke("SetTimeoutValue", New Object() {sessionId, setTimeoutProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetTimeoutValue(ByVal asyncResult As System.IAsyncResult)
        ' Called only to wait for the end of the request and to raise any fault. The empty result
        ' is not read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetTimeoutValueAsync(ByVal sessionId As String, ByVal setTimeoutProperties As SetTimeoutProperties)
        ' Forwards with a Nothing userState, so the completion reports UserState as Nothing.
        Me.SetTimeoutValueAsync(sessionId, setTimeoutProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetTimeoutValueAsync(ByVal sessionId As String, ByVal setTimeoutProperties As SetTimeoutProperties, ByVal userState As Object)
        ' The SetTimeoutValue callback field is filled on first use and then reused.
        If (Me.SetTimeoutValueOperationCompleted Is Nothing) Then
            ' Points the field at the handler that raises SetTimeoutValueCompleted.
            Me.SetTimeoutValueOperationCompleted = AddressOf Me.OnSetTimeoutValueOperationCompleted
        End If
        ' sessionId and the properties object are sent in parameter order. The method returns
        ' before the server answers.
        Me.InvokeAsync("SetTimeoutValue", New Object() {sessionId, setTimeoutProperties}, Me.SetTimeoutValueOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs in the captured context once the SetTimeoutValue request finishes, fails or is
    ''' cancelled.
    ''' </summary>
    Private Sub OnSetTimeoutValueOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, a failed SetTimeoutValueAsync leaves no trace.
        If (Not (Me.SetTimeoutValueCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs, which this cast relies on.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No Results are forwarded, since SetTimeoutValue has no response element. Only the
            ' error, the cancel flag and the user state are reported.
            RaiseEvent SetTimeoutValueCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInstalledComponents(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("GetInstalledComponentsReturn", IsNullable:=true)> Components
        ' sessionId is the only request element. Because it is marked nullable, Nothing is sent as
        ' a nil element.
        Dim results() As Object = Me.Invoke("GetInstalledComponents", New Object() {sessionId})
        ' A nil GetInstalledComponentsReturn element gives Nothing here, not an empty
        ' Components object.
        Return CType(results(0),Components)
    End Function
    
    '''<remarks/>
    Public Function BeginGetInstalledComponents(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the component query without waiting. The Components result is read later
        ' through EndGetInstalledComponents.
        Return Me.BeginInvoke("GetInstalledComponents", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetInstalledComponents(ByVal asyncResult As System.IAsyncResult) As Components
        ' Waits for the response if it is still pending, and raises any fault from the query.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The single response value is cast to Components. A nil element comes back as Nothing.
        Return CType(results(0),Components)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInstalledComponentsAsync(ByVal sessionId As String)
        ' Forwards with a Nothing userState, so the completion's UserState is Nothing.
        Me.GetInstalledComponentsAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInstalledComponentsAsync(ByVal sessionId As String, ByVal userState As Object)
        ' The callback field for this query is created on the first event-based call.
        If (Me.GetInstalledComponentsOperationCompleted Is Nothing) Then
            ' Binds the completion of this query to OnGetInstalledComponentsOperationCompleted on
            ' this instance.
            Me.GetInstalledComponentsOperationCompleted = AddressOf Me.OnGetInstalledComponentsOperationCompleted
        End If
        ' The method returns at once. The Components result arrives later through the callback set
        ' above, in the context captured here.
        Me.InvokeAsync("GetInstalledComponents", New Object() {sessionId}, Me.GetInstalledComponentsOperationCompleted, userState)
    End Sub
    
End Class
