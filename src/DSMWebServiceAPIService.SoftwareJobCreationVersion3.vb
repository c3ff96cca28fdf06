' Client calls for a set of remote software-job SOAP operations. Each operation comes in three
' shapes: a blocking call, a Begin/End pair, and event-based Async overloads whose completion
' handler raises a typed Completed event. Every shape packs its arguments into an object array in
' declared order and hands it, with the operation name, to the SoapHttpClientProtocol base class.
' The base class sends a document/literal wrapped request and returns the reply as an object array
' whose first element is the return value. The Async overloads keep one completion delegate per
' operation, created on first use, and the base class calls it when the request finishes.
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
    ''' Completion callback for asynchronous GetSoftwareJobContainerSoftwareJobs3 calls. The base
    ''' class invokes it through the SendOrPostCallback handed to InvokeAsync, on the context
    ''' captured when the call started.
    ''' </summary>
    Private Sub OnGetSoftwareJobContainerSoftwareJobs3OperationCompleted(ByVal arg As Object)
        ' In VB, the hidden GetSoftwareJobContainerSoftwareJobs3CompletedEvent field holds the
        ' event's handlers and is Nothing while none are attached. The check skips building event
        ' arguments that no one would receive.
        If (Not (Me.GetSoftwareJobContainerSoftwareJobs3CompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs as the callback argument, so a
            ' direct cast is used rather than a type test.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is forwarded along with Error, Cancelled and UserState. A
            ' handler must check Error and Cancelled before relying on a result, because a failed
            ' or cancelled call still raises this event.
            RaiseEvent GetSoftwareJobContainerSoftwareJobs3Completed(Me, New GetSoftwareJobContainerSoftwareJobs3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePolicySoftwareJobsResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicySoftwareJobs3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobProperties3", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobProperties3", IsNullable:=false)> SoftwareJobProperties3()
        ' The operation name string must match this method's own name, because the base class
        ' finds the method by that name to read its SOAP attributes. Array elements map to request
        ' elements by position, so their order must follow the parameter list. The response
        ' wrapper name is set explicitly: the default would be
        ' GetSoftwarePolicySoftwareJobs3Response, but the reply is read from
        ' GetSoftwarePolicySoftwareJobsResponse3. A Nothing sessionId is sent as a nil element
        ' rather than being left out.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicySoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' results(0) is the return value, deserialized from arrayOfSoftwareJobProperties3 with one
        ' softwareJobProperties3 item per job; a nil array arrives as Nothing. A SOAP fault makes
        ' Invoke throw, so this line runs only on a successful reply.
        Return CType(results(0),SoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePolicySoftwareJobs3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns at once. The callback and
        ' asyncState come back through the IAsyncResult, and the caller must later pass that same
        ' IAsyncResult to EndGetSoftwarePolicySoftwareJobs3 to get the result.
        Return Me.BeginInvoke("GetSoftwarePolicySoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePolicySoftwareJobs3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties3()
        ' EndInvoke waits until the request finishes and rethrows here any failure it met, so
        ' errors show up at End rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicySoftwareJobs3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        ' Passes Nothing as the user state. The caller then cannot use a state object to tell this
        ' call apart in the Completed event or to cancel it by state.
        Me.GetSoftwarePolicySoftwareJobs3Async(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicySoftwareJobs3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        ' The callback field is filled on the first asynchronous call and reused afterwards, so
        ' every call of this operation completes through the same delegate.
        If (Me.GetSoftwarePolicySoftwareJobs3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicySoftwareJobs3OperationCompleted = AddressOf Me.OnGetSoftwarePolicySoftwareJobs3OperationCompleted
        End If
        ' InvokeAsync returns immediately. When the request ends, the base class calls the
        ' delegate with an InvokeCompletedEventArgs that carries userState back, which lets one
        ' handler match results to calls.
        Me.InvokeAsync("GetSoftwarePolicySoftwareJobs3", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwarePolicySoftwareJobs3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for GetSoftwarePolicySoftwareJobs3Async. It relays the base class's
    ''' outcome to subscribers of GetSoftwarePolicySoftwareJobs3Completed.
    ''' </summary>
    Private Sub OnGetSoftwarePolicySoftwareJobs3OperationCompleted(ByVal arg As Object)
        ' Nothing here means no handler is attached; the completed call is then dropped silently,
        ' including any error it carried.
        If (Not (Me.GetSoftwarePolicySoftwareJobs3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied unchanged. The reply array is wrapped
            ' without being read, so a failed call does not throw at this point.
            RaiseEvent GetSoftwarePolicySoftwareJobs3Completed(Me, New GetSoftwarePolicySoftwareJobs3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateActivateSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateActivateSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageInstallationIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("CreateActivateSoftwareJobReturn", IsNullable:=true)> String
        ' Eight values in parameter order. The three id arrays are each sent as a wrapper named
        ' after the parameter, with one stringElements child per entry; for example, unitIds =
        ' {"u1","u2"} gives two stringElements items under unitIds. An empty array gives an empty
        ' wrapper, and Nothing gives a nil one. The two procedure ids and the order properties
        ' object are sent as single nullable elements. The reply wrapper is
        ' CreateActivateSoftwareJobResponse3 instead of the default
        ' CreateActivateSoftwareJob3Response.
        Dim results() As Object = Me.Invoke("CreateActivateSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds})
        ' The single return value is read from the CreateActivateSoftwareJobReturn element; a nil
        ' element gives Nothing, so callers must handle a missing string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateActivateSoftwareJob3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form with the same eight-value array in the same order. Complete it with
        ' EndCreateActivateSoftwareJob3 using the returned IAsyncResult.
        Return Me.BeginInvoke("CreateActivateSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateActivateSoftwareJob3(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the request is done and surfaces any fault raised by the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateActivateSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        ' Convenience overload that forwards every argument and passes Nothing as the user state.
        Me.CreateActivateSoftwareJob3Async(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateActivateSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        ' The delegate is created once and stored in the field, so repeated asynchronous calls do
        ' not allocate new callbacks.
        If (Me.CreateActivateSoftwareJob3OperationCompleted Is Nothing) Then
            Me.CreateActivateSoftwareJob3OperationCompleted = AddressOf Me.OnCreateActivateSoftwareJob3OperationCompleted
        End If
        ' The argument array must match the blocking form's order exactly, because the base class
        ' serializes it against the signature of CreateActivateSoftwareJob3.
        Me.InvokeAsync("CreateActivateSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, Me.CreateActivateSoftwareJob3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the finished asynchronous CreateActivateSoftwareJob3 call to
    ''' CreateActivateSoftwareJob3Completed subscribers.
    ''' </summary>
    Private Sub OnCreateActivateSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing until a handler is attached; without one,
        ' the result is dropped.
        If (Not (Me.CreateActivateSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments receive the raw Results array; the returned string, if there is
            ' one, sits at index 0.
            RaiseEvent CreateActivateSoftwareJob3Completed(Me, New CreateActivateSoftwareJob3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateConfigureSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateConfigureSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageInstallationIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("CreateConfigureSoftwareJobReturn", IsNullable:=true)> String
        ' Same eight inputs and serialization rules as the activate operation. The operation name
        ' string selects this method's SOAP attributes, so the reply is read from
        ' CreateConfigureSoftwareJobResponse3.
        Dim results() As Object = Me.Invoke("CreateConfigureSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds})
        ' Index 0 holds the CreateConfigureSoftwareJobReturn string, which is Nothing when the
        ' element is nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateConfigureSoftwareJob3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start with the same eight-value array. Pair it with
        ' EndCreateConfigureSoftwareJob3.
        Return Me.BeginInvoke("CreateConfigureSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateConfigureSoftwareJob3(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the request and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateConfigureSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        ' Forwards to the full overload with no user state.
        Me.CreateConfigureSoftwareJob3Async(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateConfigureSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        ' The completion delegate is created lazily and kept for later calls of this operation.
        If (Me.CreateConfigureSoftwareJob3OperationCompleted Is Nothing) Then
            Me.CreateConfigureSoftwareJob3OperationCompleted = AddressOf Me.OnCreateConfigureSoftwareJob3OperationCompleted
        End If
        ' Completion flows to OnCreateConfigureSoftwareJob3OperationCompleted through the stored
        ' delegate; userState returns in the event arguments.
        Me.InvokeAsync("CreateConfigureSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, Me.CreateConfigureSoftwareJob3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateConfigureSoftwareJob3Completed with the outcome of the asynchronous call.
    ''' </summary>
    Private Sub OnCreateConfigureSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' Skips creating event arguments when no handler is attached.
        If (Not (Me.CreateConfigureSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, so subscribers must check them before
            ' reading the result.
            RaiseEvent CreateConfigureSoftwareJob3Completed(Me, New CreateConfigureSoftwareJob3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateUninstallSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUninstallSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageInstallationIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("CreateUninstallSoftwareJobReturn", IsNullable:=true)> String
        ' Same eight-parameter shape as activate and configure; only the operation name and the
        ' response element names differ. The reply wrapper is CreateUninstallSoftwareJobResponse3.
        Dim results() As Object = Me.Invoke("CreateUninstallSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds})
        ' The CreateUninstallSoftwareJobReturn string is returned as is; it is Nothing for a nil
        ' reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUninstallSoftwareJob3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start; the argument order must match the blocking method.
        Return Me.BeginInvoke("CreateUninstallSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUninstallSoftwareJob3(ByVal asyncResult As System.IAsyncResult) As String
        ' Returns the same string the blocking call would return, or throws the call's failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUninstallSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        ' Forwards with Nothing as the user state.
        Me.CreateUninstallSoftwareJob3Async(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUninstallSoftwareJob3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties3 As CreateSoftwareJobOrderProperties3, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        ' Assigns the shared completion delegate once, on first use.
        If (Me.CreateUninstallSoftwareJob3OperationCompleted Is Nothing) Then
            Me.CreateUninstallSoftwareJob3OperationCompleted = AddressOf Me.OnCreateUninstallSoftwareJob3OperationCompleted
        End If
        ' Starts the request and returns at once; the outcome arrives through
        ' CreateUninstallSoftwareJob3Completed.
        Me.InvokeAsync("CreateUninstallSoftwareJob3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties3, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, Me.CreateUninstallSoftwareJob3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that relays the asynchronous uninstall call to its event.
    ''' </summary>
    Private Sub OnCreateUninstallSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' Nothing means no subscriber, so no event is raised.
        If (Not (Me.CreateUninstallSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result, error, cancel flag and user state all reach the handler unchanged.
            RaiseEvent CreateUninstallSoftwareJob3Completed(Me, New CreateUninstallSoftwareJob3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateRecoverSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateRecoverSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3) As <System.Xml.Serialization.XmlElementAttribute("CreateRecoverSoftwareJobReturn", IsNullable:=true)> String
        ' Five values in parameter order: session, the existing job id, its container id, a
        ' procedure id, and order properties of type SoftwareJobOrderProperties3 rather than the
        ' creation variant used by the activate, configure and uninstall methods. Each value is
        ' sent as a nullable element, so Nothing becomes nil.
        Dim results() As Object = Me.Invoke("CreateRecoverSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties3})
        ' Index 0 is the CreateRecoverSoftwareJobReturn string, read from the
        ' CreateRecoverSoftwareJobResponse3 wrapper.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateRecoverSoftwareJob3(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start with the same five-value array. Finish it with
        ' EndCreateRecoverSoftwareJob3.
        Return Me.BeginInvoke("CreateRecoverSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateRecoverSoftwareJob3(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until done and rethrows any failure of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateRecoverSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3)
        ' Forwards the five arguments with no user state.
        Me.CreateRecoverSoftwareJob3Async(sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateRecoverSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3, ByVal userState As Object)
        ' The completion delegate is created once and reused for every recover call.
        If (Me.CreateRecoverSoftwareJob3OperationCompleted Is Nothing) Then
            Me.CreateRecoverSoftwareJob3OperationCompleted = AddressOf Me.OnCreateRecoverSoftwareJob3OperationCompleted
        End If
        ' The argument array order must match CreateRecoverSoftwareJob3, because the base class
        ' serializes it against that signature.
        Me.InvokeAsync("CreateRecoverSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties3}, Me.CreateRecoverSoftwareJob3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateRecoverSoftwareJob3Completed once the asynchronous recover call ends.
    ''' </summary>
    Private Sub OnCreateRecoverSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' No event is raised and no arguments are built when no handler is attached.
        If (Not (Me.CreateRecoverSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw reply array, error, cancel flag and user state are copied into the typed
            ' event arguments.
            RaiseEvent CreateRecoverSoftwareJob3Completed(Me, New CreateRecoverSoftwareJob3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateRenewSoftwareJobResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateRenewSoftwareJob3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3) As <System.Xml.Serialization.XmlElementAttribute("CreateRenewSoftwareJobReturn", IsNullable:=true)> String
        ' Four values: session, existing job id, container id and order properties. Unlike
        ' recover, no package procedure id is sent. The reply is read from
        ' CreateRenewSoftwareJobResponse3.
        Dim results() As Object = Me.Invoke("CreateRenewSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties3})
        ' Returns the CreateRenewSoftwareJobReturn string, which is Nothing when the element is
        ' nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateRenewSoftwareJob3(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start with the same four-value array. Pair it with
        ' EndCreateRenewSoftwareJob3.
        Return Me.BeginInvoke("CreateRenewSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateRenewSoftwareJob3(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits and rethrows failures, so errors appear here rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateRenewSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3)
        ' Forwards with Nothing as the user state, so the call cannot be told apart by state in
        ' its completion.
        Me.CreateRenewSoftwareJob3Async(sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateRenewSoftwareJob3Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwareJobOrderProperties3 As SoftwareJobOrderProperties3, ByVal userState As Object)
        ' The completion field is assigned on the first asynchronous renew call and reused
        ' afterwards.
        If (Me.CreateRenewSoftwareJob3OperationCompleted Is Nothing) Then
            Me.CreateRenewSoftwareJob3OperationCompleted = AddressOf Me.OnCreateRenewSoftwareJob3OperationCompleted
        End If
        ' The base class calls the stored delegate when the request finishes, passing userState
        ' back so a single handler can match replies to calls.
        Me.InvokeAsync("CreateRenewSoftwareJob3", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties3}, Me.CreateRenewSoftwareJob3OperationCompleted, userState)
    End Sub
    
End Class
    
