' Client-side SOAP proxy members that ask the remote service to create software jobs inside a
' software policy. Each operation can be called in three ways: as a blocking call, as a Begin/End
' pair, or as an event-based Async call. The synchronous method carries the SOAP attributes that
' define the wrapped literal message. Invoke, BeginInvoke and InvokeAsync all find the operation
' through that method's name and serialize their object array by position against its parameters.
' Each Async call reuses one lazily created completion delegate per operation, whose
' On...Completed handler turns the base class's raw results into typed event args and raises the
' completed event. The ByName3 operations identify the package procedure and the policy by name;
' the other 3 operations identify them by id.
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
    ''' Completion handler for the renew job operation, handed to InvokeAsync as its callback. The
    ''' base class passes an InvokeCompletedEventArgs boxed as Object, so it must be cast back
    ''' before its results can be read.
    ''' </summary>
    Private Sub OnCreateRenewSoftwareJob3OperationCompleted(ByVal arg As Object)
        ' CreateRenewSoftwareJob3CompletedEvent is the backing delegate that VB creates for the
        ' event. When nobody has subscribed it is Nothing, and the completion is dropped without
        ' building event args. That includes any error or cancellation, which then goes unseen.
        If (Not (Me.CreateRenewSoftwareJob3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass unchanged into the typed args. A
            ' handler should therefore check Error and Cancelled before it reads the result, and
            ' can use UserState to tell overlapping calls apart.
            RaiseEvent CreateRenewSoftwareJob3Completed(Me, New CreateRenewSoftwareJob3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that creates an activate job from a package procedure and policy given by
    ''' name. The attributes set an empty SOAP action, a literal wrapped message, and the response
    ''' wrapper element; the job id is read from its nullable softwareJobId child. The Begin and
    ''' Async variants pass only the operation name, so these attributes and this parameter order
    ''' govern them as well.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateActiv"& _ 
        "ateSoftwareJobInSoftwarePolicyResponseByName3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateActivateSoftwareJobInSoftwarePolicyByName3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' Invoke blocks until the response arrives and throws on a SOAP fault or a transport
        ' error. The array order must match the parameter list, because each entry is written as
        ' the element of the parameter at the same position; swapping the two procedure names
        ' would send each under the other's element.
        Dim results() As Object = Me.Invoke("CreateActivateSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName})
        ' With a single return element, results holds just that value. For example, a response
        ' whose softwareJobId is "J1" gives results = {"J1"}, and the method returns "J1". A nil
        ' element gives Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the same activate request without blocking. The returned IAsyncResult must later go
    ''' to the matching End method to obtain the job id. The callback runs when the call finishes,
    ''' and asyncState is carried on that result.
    ''' </summary>
    Public Function BeginCreateActivateSoftwareJobInSoftwarePolicyByName3(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateActivateSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by BeginCreateActivateSoftwareJobInSoftwarePolicyByName3, and
    ''' blocks if the response has not arrived yet.
    ''' </summary>
    Public Function EndCreateActivateSoftwareJobInSoftwarePolicyByName3(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows any fault raised during the call, so errors surface here rather than
        ' at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorthand that passes Nothing as userState. The completed event then has no state with which
    ''' to tell this call apart from other pending activate calls.
    ''' </summary>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String)
        Me.CreateActivateSoftwareJobInSoftwarePolicyByName3Async(sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based call that returns at once and reports through
    ''' CreateActivateSoftwareJobInSoftwarePolicyByName3Completed. When several calls are
    ''' outstanding together, each needs its own userState, because the base class keys pending
    ''' calls by it and rejects a state that is already in use.
    ''' </summary>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' The delegate is created on the first Async call and kept in the field. Later calls reuse
        ' it instead of allocating a new one.
        If (Me.CreateActivateSoftwareJobInSoftwarePolicyByName3OperationCompleted Is Nothing) Then
            Me.CreateActivateSoftwareJobInSoftwarePolicyByName3OperationCompleted = AddressOf Me.OnCreateActivateSoftwareJobInSoftwarePolicyByName3OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context. The completion delegate, and
        ' so the event, runs on that context, for example the UI thread of a Windows Forms
        ' application.
        Me.InvokeAsync("CreateActivateSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName}, Me.CreateActivateSoftwareJobInSoftwarePolicyByName3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unwraps the base class's completion data into the activate-by-name args, the same way the
    ''' renew handler does.
    ''' </summary>
    Private Sub OnCreateActivateSoftwareJobInSoftwarePolicyByName3OperationCompleted(ByVal arg As Object)
        ' Skipping the work when there are no subscribers means failed calls made through the
        ' Async method are silently lost.
        If (Not (Me.CreateActivateSoftwareJobInSoftwarePolicyByName3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateActivateSoftwareJobInSoftwarePolicyByName3Completed(Me, New CreateActivateSoftwareJobInSoftwarePolicyByName3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that creates a configure job. It takes the same six inputs and returns the
    ''' same softwareJobId string as the activate-by-name call; only the operation name and the
    ''' response element differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateConfi"& _ 
        "gureSoftwareJobInSoftwarePolicyResponseByName3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateConfigureSoftwareJobInSoftwarePolicyByName3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' The operation name passed here must equal this method's name, because the base class
        ' looks the attributes up by that name.
        Dim results() As Object = Me.Invoke("CreateConfigureSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName})
        ' Returns the single softwareJobId value, or Nothing when the service sends it as nil.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the configure request, to be finished with
    ''' EndCreateConfigureSoftwareJobInSoftwarePolicyByName3 and the returned IAsyncResult.
    ''' </summary>
    Public Function BeginCreateConfigureSoftwareJobInSoftwarePolicyByName3(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateConfigureSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for and returns the configure job id. A failure during the call is thrown here.
    ''' </summary>
    Public Function EndCreateConfigureSoftwareJobInSoftwarePolicyByName3(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Async overload without userState; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String)
        Me.CreateConfigureSoftwareJobInSoftwarePolicyByName3Async(sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName, Nothing)
    End Sub
    
    ''' <summary>
    ''' The configure result arrives through
    ''' CreateConfigureSoftwareJobInSoftwarePolicyByName3Completed, on the context that was current
    ''' when this method was called.
    ''' </summary>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' Lazy, one-time creation of the configure completion delegate, which is then shared by
        ' every later configure Async call on this instance.
        If (Me.CreateConfigureSoftwareJobInSoftwarePolicyByName3OperationCompleted Is Nothing) Then
            Me.CreateConfigureSoftwareJobInSoftwarePolicyByName3OperationCompleted = AddressOf Me.OnCreateConfigureSoftwareJobInSoftwarePolicyByName3OperationCompleted
        End If
        ' The argument array must be built in the same order as in the synchronous method, or
        ' values would be written under the wrong elements.
        Me.InvokeAsync("CreateConfigureSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName}, Me.CreateConfigureSoftwareJobInSoftwarePolicyByName3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unwraps the raw configure completion into
    ''' CreateConfigureSoftwareJobInSoftwarePolicyByName3CompletedEventArgs.
    ''' </summary>
    Private Sub OnCreateConfigureSoftwareJobInSoftwarePolicyByName3OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateConfigureSoftwareJobInSoftwarePolicyByName3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied as they are, so a handler reading the result of a
            ' failed call should check Error first.
            RaiseEvent CreateConfigureSoftwareJobInSoftwarePolicyByName3Completed(Me, New CreateConfigureSoftwareJobInSoftwarePolicyByName3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that creates an uninstall job by name. Its signature and softwareJobId return
    ''' match the activate and configure calls. A call that could be issued several times should
    ''' keep the returned id, since a fresh call asks the server for a new job.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateUnin"& _ 
        "stallSoftwareJobInSoftwarePolicyResponseByName3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUninstallSoftwareJobInSoftwarePolicyByName3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' Six values are sent in parameter order; a Nothing value goes out as an explicit nil
        ' element, because each parameter is marked IsNullable.
        Dim results() As Object = Me.Invoke("CreateUninstallSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName})
        ' Takes the one returned value as the job id string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the uninstall-by-name request. Pass the IAsyncResult to
    ''' EndCreateUninstallSoftwareJobInSoftwarePolicyByName3 to get the id or the error.
    ''' </summary>
    Public Function BeginCreateUninstallSoftwareJobInSoftwarePolicyByName3(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateUninstallSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the uninstall request started by the Begin method has completed.
    ''' </summary>
    Public Function EndCreateUninstallSoftwareJobInSoftwarePolicyByName3(ByVal asyncResult As System.IAsyncResult) As String
        ' The results array has the same one-element shape as in the synchronous call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full Async overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String)
        Me.CreateUninstallSoftwareJobInSoftwarePolicyByName3Async(sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based uninstall by name. A distinct userState is needed for each call that is
    ''' outstanding at the same time.
    ''' </summary>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' The delegate field is filled only once, so setting it again would be wasted work rather
        ' than wrong.
        If (Me.CreateUninstallSoftwareJobInSoftwarePolicyByName3OperationCompleted Is Nothing) Then
            Me.CreateUninstallSoftwareJobInSoftwarePolicyByName3OperationCompleted = AddressOf Me.OnCreateUninstallSoftwareJobInSoftwarePolicyByName3OperationCompleted
        End If
        ' Hands the uninstall arguments and the shared completion delegate to the base class,
        ' which posts the result back through that delegate.
        Me.InvokeAsync("CreateUninstallSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties3, softwarePolicyName}, Me.CreateUninstallSoftwareJobInSoftwarePolicyByName3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the uninstall-by-name completion into typed args and raises the event.
    ''' </summary>
    Private Sub OnCreateUninstallSoftwareJobInSoftwarePolicyByName3OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateUninstallSoftwareJobInSoftwarePolicyByName3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args get invokeArgs.Results, whose first element is the uninstall job id
            ' when the call succeeds.
            RaiseEvent CreateUninstallSoftwareJobInSoftwarePolicyByName3Completed(Me, New CreateUninstallSoftwareJobInSoftwarePolicyByName3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that creates an install job by name. Unlike the other ByName3 calls, it sends
    ''' only one procedure name and uses CreateInstallSoftwareJobOrderPolicyProperties3 for the job
    ''' settings. Its reply is still read from softwareJobId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateInst"& _ 
        "allSoftwareJobInSoftwarePolicyResponseByName3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJobInSoftwarePolicyByName3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' The array has five entries, not six, matching this method's five parameters: session,
        ' package, procedure name, install properties and policy name.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties3, softwarePolicyName})
        ' Returns the new install job id, or Nothing for a nil element.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the install request, taking the same five values plus a callback and
    ''' state.
    ''' </summary>
    Public Function BeginCreateInstallSoftwareJobInSoftwarePolicyByName3(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal installSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateInstallSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties3, softwarePolicyName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the install call; faults raised during it are thrown from here.
    ''' </summary>
    Public Function EndCreateInstallSoftwareJobInSoftwarePolicyByName3(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the single result to String; the result is a nullable string element.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Async install overload without userState.
    ''' </summary>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal installSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String)
        Me.CreateInstallSoftwareJobInSoftwarePolicyByName3Async(sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties3, softwarePolicyName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based install by name, which reports through
    ''' CreateInstallSoftwareJobOrderPolicyByName3Completed.
    ''' </summary>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal installSoftwareJobOrderPolicyProperties3 As CreateInstallSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' Creates the install completion delegate on first use; later install Async calls share
        ' it.
        If (Me.CreateInstallSoftwareJobInSoftwarePolicyByName3OperationCompleted Is Nothing) Then
            Me.CreateInstallSoftwareJobInSoftwarePolicyByName3OperationCompleted = AddressOf Me.OnCreateInstallSoftwareJobInSoftwarePolicyByName3OperationCompleted
        End If
        ' Five arguments are sent in the same order as in the synchronous install call.
        Me.InvokeAsync("CreateInstallSoftwareJobInSoftwarePolicyByName3", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties3, softwarePolicyName}, Me.CreateInstallSoftwareJobInSoftwarePolicyByName3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the install completion data in
    ''' CreateInstallSoftwareJobInSoftwarePolicyByName3CompletedEventArgs.
    ''' </summary>
    Private Sub OnCreateInstallSoftwareJobInSoftwarePolicyByName3OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateInstallSoftwareJobInSoftwarePolicyByName3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context captured when the Async call began.
            RaiseEvent CreateInstallSoftwareJobInSoftwarePolicyByName3Completed(Me, New CreateInstallSoftwareJobInSoftwarePolicyByName3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that creates an uninstall job from a procedure id, an install procedure id and
    ''' a policy id instead of names. The returned string is read from an element named
    ''' createUninstallSoftwareJobInSoftwarePolicy rather than softwareJobId, and that name must
    ''' match the service's response for the value to be read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateUnin"& _ 
        "stallSoftwareJobInSoftwarePolicyResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUninstallSoftwareJobInSoftwarePolicy3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("createUninstallSoftwareJobInSoftwarePolicy", IsNullable:=true)> String
        ' Five values are sent: the session, the two procedure ids, the order properties and the
        ' policy id.
        Dim results() As Object = Me.Invoke("CreateUninstallSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId})
        ' Returns the one value read from the createUninstallSoftwareJobInSoftwarePolicy element.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the id-based uninstall request. The result is obtained with
    ''' EndCreateUninstallSoftwareJobInSoftwarePolicy3.
    ''' </summary>
    Public Function BeginCreateUninstallSoftwareJobInSoftwarePolicy3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateUninstallSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the id-based uninstall request has completed.
    ''' </summary>
    Public Function EndCreateUninstallSoftwareJobInSoftwarePolicy3(ByVal asyncResult As System.IAsyncResult) As String
        ' A fault from the id-based uninstall surfaces here, when EndInvoke is called.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Id-based uninstall Async overload, which forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyId As String)
        Me.CreateUninstallSoftwareJobInSoftwarePolicy3Async(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based id-based uninstall that completes through
    ''' CreateUninstallSoftwareJobInSoftwarePolicy3Completed.
    ''' </summary>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyId As String, ByVal userState As Object)
        ' The id-based uninstall keeps a separate completion delegate from the by-name uninstall,
        ' so the two events never receive each other's results.
        If (Me.CreateUninstallSoftwareJobInSoftwarePolicy3OperationCompleted Is Nothing) Then
            Me.CreateUninstallSoftwareJobInSoftwarePolicy3OperationCompleted = AddressOf Me.OnCreateUninstallSoftwareJobInSoftwarePolicy3OperationCompleted
        End If
        ' The operation name chooses the id-based message; the by-name uninstall uses a different
        ' name and different parameters.
        Me.InvokeAsync("CreateUninstallSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId}, Me.CreateUninstallSoftwareJobInSoftwarePolicy3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the id-based uninstall completion into its typed args.
    ''' </summary>
    Private Sub OnCreateUninstallSoftwareJobInSoftwarePolicy3OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateUninstallSoftwareJobInSoftwarePolicy3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args carry the value read from the createUninstallSoftwareJobInSoftwarePolicy
            ' element as the first result.
            RaiseEvent CreateUninstallSoftwareJobInSoftwarePolicy3Completed(Me, New CreateUninstallSoftwareJobInSoftwarePolicy3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that creates an activate job from procedure ids and a policy id. Its return is
    ''' read from the createActivateSoftwareJobInSoftwarePolicy element. The call also serves as the
    ''' attribute source for the Begin method below, which shares its name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateActiv"& _ 
        "ateSoftwareJobInSoftwarePolicyResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateActivateSoftwareJobInSoftwarePolicy3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("createActivateSoftwareJobInSoftwarePolicy", IsNullable:=true)> String
        ' The same five-value layout as the id-based uninstall is sent under the activate
        ' operation name.
        Dim results() As Object = Me.Invoke("CreateActivateSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId})
        ' Returns the value read from createActivateSoftwareJobInSoftwarePolicy, or Nothing if it
        ' is nil.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the id-based activate request without blocking. The returned IAsyncResult is
    ''' completed through EndInvoke, which yields the same one-element results array as the blocking
    ''' call.
    ''' </summary>
    Public Function BeginCreateActivateSoftwareJobInSoftwarePolicy3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke finds the message layout from the attributes on
        ' CreateActivateSoftwareJobInSoftwarePolicy3, so the operation name must stay identical to
        ' that method's name.
        Return Me.BeginInvoke("CreateActivateSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId}, callback, asyncState)
    End Function
    
End Class
