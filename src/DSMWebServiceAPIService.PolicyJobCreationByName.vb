' Provides the client side of SOAP operations that delete, link, create jobs for and unseal
' software packages and policies by name, mostly offered in four calling styles built on the base
' SoapHttpClientProtocol. The blocking method calls Invoke, the Begin/End pair wraps BeginInvoke
' and EndInvoke, and the event-based ...Async overloads go through InvokeAsync. Every style passes
' the operation name as a string plus an Object array in the same order as the blocking method's
' parameters, because the base class uses the SOAP and XML attributes of the method with that name
' to build the request. The event path creates one completion delegate per operation on first use,
' keeps it for later calls, and turns the base class's completion data into the operation's public
' Completed event. Operations that produce a job id read it from index 0 of the result array.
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
    Public Overloads Sub DeleteSoftwarePackagesByNameAsync(ByVal sessionId As String, ByVal softwarePackages() As SoftwarePackage, ByVal userState As Object)
        ' The completion delegate is built only on the first asynchronous call and then reused, so
        ' repeated calls do not allocate a new delegate each time; the field holding it is shared
        ' by every DeleteSoftwarePackagesByName call on this proxy instance.
        If (Me.DeleteSoftwarePackagesByNameOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the completion handler raises the event on the
            ' same proxy that started the call.
            Me.DeleteSoftwarePackagesByNameOperationCompleted = AddressOf Me.OnDeleteSoftwarePackagesByNameOperationCompleted
        End If
        ' InvokeAsync returns at once and later runs the stored delegate, normally on the context
        ' that was current when the call started. The array order {sessionId, softwarePackages}
        ' must match the operation's declared parameter order, because values are serialized by
        ' position. userState identifies this call, for example for CancelAsync, so two calls
        ' running at the same time cannot share one non-Nothing userState.
        Me.InvokeAsync("DeleteSoftwarePackagesByName", New Object() {sessionId, softwarePackages}, Me.DeleteSoftwarePackagesByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the delete call finishes. Because the operation returns no value, it forwards only
    ''' the error, the cancelled flag and the caller's userState, using the plain
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    Private Sub OnDeleteSoftwarePackagesByNameOperationCompleted(ByVal arg As Object)
        ' The check reads the event's hidden backing field, so the event arguments are only built
        ' when at least one handler is attached. With no handler, the completion is dropped
        ' silently, including any error it carries.
        If (Not (Me.DeleteSoftwarePackagesByNameCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast does
            ' not fail for calls started from this class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error and Cancelled themselves, because a failed call arrives
            ' here as an ordinary event rather than as a thrown exception.
            RaiseEvent DeleteSoftwarePackagesByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupResponseBy"& _ 
        "Name", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupName As String, <System.Xml.Serialization.XmlArray(IsNullable:=true), _
            System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedure", IsNullable:=false)> ByVal softwarePackageProcedures() As SoftwarePackageProcedure)
        ' The blocking call sends the group name and the procedure array in the order {sessionId,
        ' group name, procedures} and waits for the reply. With IsNullable set to false on the
        ' array items, a Nothing entry inside the array is not written as a nil element. A SOAP
        ' fault or transport failure is thrown here, and because the operation returns nothing,
        ' its result array is ignored.
        Me.Invoke("LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByName(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedures() As SoftwarePackageProcedure, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the same request without waiting. The IAsyncResult it returns must be passed
        ' to the matching End method, and callback and asyncState are handed straight through to
        ' the base class.
        Return Me.BeginInvoke("LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits if the call is still running and rethrows any fault from it, so it must
        ' be called even though no value comes back. Otherwise, errors from the link operation go
        ' unseen.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedures() As SoftwarePackageProcedure)
        ' Passing Nothing as userState makes this a single anonymous call, which cannot be
        ' cancelled later by state and should not overlap another call that also uses Nothing.
        Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameAsync(sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedures() As SoftwarePackageProcedure, ByVal userState As Object)
        ' This follows the same lazy, once-per-instance set-up as the other operations. The
        ' delegate field belongs to this operation only, so completions of different operations
        ' never cross.
        If (Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameOperationCompleted Is Nothing) Then
            ' This binds the handler that maps the raw completion to the operation's Completed
            ' event.
            Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameOperationCompleted = AddressOf Me.OnLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameOperationCompleted
        End If
        ' The three-element array {sessionId, softwarePackageProcedureGroupName,
        ' softwarePackageProcedures} must line up with the parameters of the attributed
        ' synchronous method of the same name.
        Me.InvokeAsync("LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures}, Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Like the delete handler, it has no result to carry, so it raises the event with error,
    ''' cancellation and userState only.
    ''' </summary>
    Private Sub OnLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameOperationCompleted(ByVal arg As Object)
        ' With no subscriber, nothing is raised, and any failure of the link call is not reported
        ' anywhere.
        If (Not (Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameCompletedEvent) Is Nothing) Then
            ' The cast is safe for completions started by the Async overloads above, since the
            ' base class always passes this type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy, so one handler can serve several proxy instances by
            ' checking the sender.
            RaiseEvent LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateInstallSoftwareJobInSoftwarePolicyResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJobInSoftwarePolicyByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' The five arguments are packed in declaration order, index 0 sessionId through index 4
        ' softwarePolicyName. The install job takes a single procedure name and the
        ' install-specific properties type, unlike the activate, configure and uninstall
        ' operations, which take two names. Faults are thrown from Invoke.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties, softwarePolicyName})
        ' For a wrapped response with a single return value, the base class puts the softwareJobId
        ' element at index 0. A nil element comes back as Nothing, and CType of Nothing to String
        ' stays Nothing rather than becoming an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateInstallSoftwareJobInSoftwarePolicyByName(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal installSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array built here must match the one used by the blocking call, otherwise the
        ' parameters would be serialized against the wrong elements.
        Return Me.BeginInvoke("CreateInstallSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties, softwarePolicyName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateInstallSoftwareJobInSoftwarePolicyByName(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke blocks until the reply arrives and rethrows any fault, so the read of index 0
        ' below only happens on success.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result is read the same way as in the blocking method, so both styles give the same
        ' job id for the same reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal installSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String)
        ' This overload forwards to the userState overload with Nothing, so the event fires with
        ' UserState set to Nothing.
        Me.CreateInstallSoftwareJobInSoftwarePolicyByNameAsync(sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties, softwarePolicyName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal installSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' The delegate is created lazily on the first install-job call made through the
        ' event-based style.
        If (Me.CreateInstallSoftwareJobInSoftwarePolicyByNameOperationCompleted Is Nothing) Then
            ' This points at the handler that wraps the result array into the typed completion
            ' arguments.
            Me.CreateInstallSoftwareJobInSoftwarePolicyByNameOperationCompleted = AddressOf Me.OnCreateInstallSoftwareJobInSoftwarePolicyByNameOperationCompleted
        End If
        ' The same five-element array as in the blocking form is used. The outcome is only
        ' delivered through CreateInstallSoftwareJobInSoftwarePolicyByNameCompleted, since this
        ' method returns nothing.
        Me.InvokeAsync("CreateInstallSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, installSoftwareJobOrderPolicyProperties, softwarePolicyName}, Me.CreateInstallSoftwareJobInSoftwarePolicyByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the handlers for operations without a result, this one passes invokeArgs.Results on,
    ''' so the typed event arguments can expose the job id taken from the array.
    ''' </summary>
    Private Sub OnCreateInstallSoftwareJobInSoftwarePolicyByNameOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the job id and any error are thrown away.
        If (Not (Me.CreateInstallSoftwareJobInSoftwarePolicyByNameCompletedEvent) Is Nothing) Then
            ' The base class supplies InvokeCompletedEventArgs for every InvokeAsync completion,
            ' which is what makes this cast valid.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over rather than element 0 alone. Reading the id
            ' is left to the event-argument type, together with the error, cancelled flag and
            ' userState.
            RaiseEvent CreateInstallSoftwareJobInSoftwarePolicyByNameCompleted(Me, New CreateInstallSoftwareJobInSoftwarePolicyByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateActivateSoftwareJobInSoftwarePolicyResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateActivateSoftwareJobInSoftwarePolicyByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' The activate call sends six values in order: sessionId, package, procedure name, install
        ' procedure name, properties and policy name. Swapping the two procedure-name strings
        ' would still compile, since both are String, but it would send them under the wrong
        ' elements.
        Dim results() As Object = Me.Invoke("CreateActivateSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName})
        ' Index 0 holds the softwareJobId of the reply, and a nil id returns Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateActivateSoftwareJobInSoftwarePolicyByName(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must stay in the same six-slot order as the blocking method, because
        ' serialization follows the attributed method's parameter list.
        Return Me.BeginInvoke("CreateActivateSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateActivateSoftwareJobInSoftwarePolicyByName(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke must receive the IAsyncResult from
        ' BeginCreateActivateSoftwareJobInSoftwarePolicyByName, and any fault surfaces here as an
        ' exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The job id is read from index 0, as in the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String)
        ' This is the convenience overload with no userState, forwarding Nothing to the full
        ' overload.
        Me.CreateActivateSoftwareJobInSoftwarePolicyByNameAsync(sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' The completion delegate is created once and reused for every later activate call on this
        ' instance.
        If (Me.CreateActivateSoftwareJobInSoftwarePolicyByNameOperationCompleted Is Nothing) Then
            ' This binds the activate-specific handler so the typed activate event is raised.
            Me.CreateActivateSoftwareJobInSoftwarePolicyByNameOperationCompleted = AddressOf Me.OnCreateActivateSoftwareJobInSoftwarePolicyByNameOperationCompleted
        End If
        ' The results of this call reach callers only through the activate Completed event.
        Me.InvokeAsync("CreateActivateSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName}, Me.CreateActivateSoftwareJobInSoftwarePolicyByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This converts the base-class completion into
    ''' CreateActivateSoftwareJobInSoftwarePolicyByNameCompletedEventArgs, carrying the result array
    ''' along.
    ''' </summary>
    Private Sub OnCreateActivateSoftwareJobInSoftwarePolicyByNameOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event, and the returned job id is lost.
        If (Not (Me.CreateActivateSoftwareJobInSoftwarePolicyByNameCompletedEvent) Is Nothing) Then
            ' This cast depends on the completion coming from InvokeAsync, which always supplies
            ' this argument type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed in that order to the
            ' event-argument constructor.
            RaiseEvent CreateActivateSoftwareJobInSoftwarePolicyByNameCompleted(Me, New CreateActivateSoftwareJobInSoftwarePolicyByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateConfigureSoftwareJobInSoftwarePolicyResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateConfigureSoftwareJobInSoftwarePolicyByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' The configure call has the same six-parameter shape as activate and uninstall, differing
        ' only in the operation name sent. The name string must match the method name exactly,
        ' because the base class finds the SOAP metadata by it.
        Dim results() As Object = Me.Invoke("CreateConfigureSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName})
        ' This returns the softwareJobId at index 0, or Nothing when the element is nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateConfigureSoftwareJobInSoftwarePolicyByName(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the configure request in the background, and its IAsyncResult must later go
        ' to EndCreateConfigureSoftwareJobInSoftwarePolicyByName.
        Return Me.BeginInvoke("CreateConfigureSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateConfigureSoftwareJobInSoftwarePolicyByName(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke finishes the call and raises any server or transport error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The read matches the blocking method, so both styles return the same value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String)
        ' The userState is Nothing here, so overlapping anonymous configure calls should be
        ' avoided if they need to be told apart.
        Me.CreateConfigureSoftwareJobInSoftwarePolicyByNameAsync(sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' This is the lazy, once-only creation of the configure completion delegate.
        If (Me.CreateConfigureSoftwareJobInSoftwarePolicyByNameOperationCompleted Is Nothing) Then
            ' This binds the handler that raises the configure Completed event on this instance.
            Me.CreateConfigureSoftwareJobInSoftwarePolicyByNameOperationCompleted = AddressOf Me.OnCreateConfigureSoftwareJobInSoftwarePolicyByNameOperationCompleted
        End If
        ' The six-element array is the same as in the blocking form. Completion is reported only
        ' through the event.
        Me.InvokeAsync("CreateConfigureSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName}, Me.CreateConfigureSoftwareJobInSoftwarePolicyByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This wraps the configure result array in its typed event arguments.
    ''' </summary>
    Private Sub OnCreateConfigureSoftwareJobInSoftwarePolicyByNameOperationCompleted(ByVal arg As Object)
        ' The event is raised only when something is subscribed.
        If (Not (Me.CreateConfigureSoftwareJobInSoftwarePolicyByNameCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync passes InvokeCompletedEventArgs to the callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments receive the raw Results array, from which the job id is later
            ' read.
            RaiseEvent CreateConfigureSoftwareJobInSoftwarePolicyByNameCompleted(Me, New CreateConfigureSoftwareJobInSoftwarePolicyByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateUninstallSoftwareJobInSoftwarePolicyResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUninstallSoftwareJobInSoftwarePolicyByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackage As SoftwarePackage, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' The uninstall call has the same argument layout as configure, with only the operation
        ' name differing. Each of the six values may be Nothing, since every parameter is marked
        ' nullable.
        Dim results() As Object = Me.Invoke("CreateUninstallSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName})
        ' This returns the uninstall job's id from index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUninstallSoftwareJobInSoftwarePolicyByName(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This begins the uninstall request, and the caller must pair it with the End method
        ' below.
        Return Me.BeginInvoke("CreateUninstallSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUninstallSoftwareJobInSoftwarePolicyByName(ByVal asyncResult As System.IAsyncResult) As String
        ' The End method waits for the reply and rethrows faults before the id is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The id is taken from the first result, the same as in the blocking call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String)
        ' This forwards with a Nothing userState to the full overload.
        Me.CreateUninstallSoftwareJobInSoftwarePolicyByNameAsync(sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUninstallSoftwareJobInSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePackage As SoftwarePackage, ByVal softwarePackageProcedureName As String, ByVal softwarePackageInstallProcedureName As String, ByVal softwareJobOrderPolicyProperties As CreateSoftwareJobOrderPolicyProperties, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' The uninstall completion delegate is created on first use only.
        If (Me.CreateUninstallSoftwareJobInSoftwarePolicyByNameOperationCompleted Is Nothing) Then
            ' This binds the uninstall handler to this proxy instance.
            Me.CreateUninstallSoftwareJobInSoftwarePolicyByNameOperationCompleted = AddressOf Me.OnCreateUninstallSoftwareJobInSoftwarePolicyByNameOperationCompleted
        End If
        ' The arguments are sent in the same order as the blocking uninstall method, and the
        ' outcome arrives through the Completed event.
        Me.InvokeAsync("CreateUninstallSoftwareJobInSoftwarePolicyByName", New Object() {sessionId, softwarePackage, softwarePackageProcedureName, softwarePackageInstallProcedureName, softwareJobOrderPolicyProperties, softwarePolicyName}, Me.CreateUninstallSoftwareJobInSoftwarePolicyByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This raises the uninstall Completed event with typed arguments built from the result array.
    ''' </summary>
    Private Sub OnCreateUninstallSoftwareJobInSoftwarePolicyByNameOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the result and any error are discarded.
        If (Not (Me.CreateUninstallSoftwareJobInSoftwarePolicyByNameCompletedEvent) Is Nothing) Then
            ' This is safe for completions from InvokeAsync, which always supplies this type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments get Results, Error, Cancelled and UserState from the base
            ' class's completion data.
            RaiseEvent CreateUninstallSoftwareJobInSoftwarePolicyByNameCompleted(Me, New CreateUninstallSoftwareJobInSoftwarePolicyByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnsealSoftwarePoliciesResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnsealSoftwarePoliciesByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArray(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePolicyNames() As String)
        ' The policy names are serialized as one array element in which each name is a
        ' stringElements child. A Nothing array is sent as a nil element, because XmlArray is
        ' nullable. The operation returns nothing, so only faults thrown by Invoke report failure.
        Me.Invoke("UnsealSoftwarePoliciesByName", New Object() {sessionId, softwarePolicyNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnsealSoftwarePoliciesByName(ByVal sessionId As String, ByVal softwarePolicyNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the unseal request without blocking, using the same two-element array as the
        ' synchronous call.
        Return Me.BeginInvoke("UnsealSoftwarePoliciesByName", New Object() {sessionId, softwarePolicyNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnsealSoftwarePoliciesByName(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is still required here to observe faults, since no value comes back.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwarePoliciesByNameAsync(ByVal sessionId As String, ByVal softwarePolicyNames() As String)
        ' This convenience overload passes Nothing as the userState.
        Me.UnsealSoftwarePoliciesByNameAsync(sessionId, softwarePolicyNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwarePoliciesByNameAsync(ByVal sessionId As String, ByVal softwarePolicyNames() As String, ByVal userState As Object)
        ' The unseal completion delegate is created lazily and then reused.
        If (Me.UnsealSoftwarePoliciesByNameOperationCompleted Is Nothing) Then
            ' This binds the unseal completion handler to this instance so it can raise the unseal
            ' Completed event.
            Me.UnsealSoftwarePoliciesByNameOperationCompleted = AddressOf Me.OnUnsealSoftwarePoliciesByNameOperationCompleted
        End If
        ' This sends {sessionId, softwarePolicyNames} asynchronously, and the stored delegate runs
        ' when the call finishes.
        Me.InvokeAsync("UnsealSoftwarePoliciesByName", New Object() {sessionId, softwarePolicyNames}, Me.UnsealSoftwarePoliciesByNameOperationCompleted, userState)
    End Sub
    
End Class
