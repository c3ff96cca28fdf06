' Sends SOAP requests to a remote web service that creates, finds and manages software jobs and
' edits the contents of software package volumes, as part of the partial DSMWebServiceAPIService
' proxy class. Each operation comes in several forms: a blocking call over Invoke, a Begin/End
' pair over BeginInvoke and EndInvoke, two Async overloads over InvokeAsync, and a private handler
' that turns the library's InvokeCompletedEventArgs into a public Completed event. Every form of
' one operation passes the same operation name string and the same argument order, because the
' library reads the SOAP and XML settings from the attributed blocking method of that name. The
' per-operation callback delegate fields are shared state, filled on the first Async call and
' reused after that.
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
    ''' Completion handler for the asynchronous CopyElementsToSoftwarePackageVolume2 call. The
    ''' library calls it with an InvokeCompletedEventArgs once the response or failure is known. The
    ''' operation returns no value, so only the error, the cancellation flag and the user state are
    ''' forwarded, in a plain AsyncCompletedEventArgs.
    ''' </summary>
    Private Sub OnCopyElementsToSoftwarePackageVolume2OperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field, so with no subscribers the arguments are never
        ' built and the completion is dropped, along with any error it carried.
        If (Not (Me.CopyElementsToSoftwarePackageVolume2CompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always hands its callback an
            ' InvokeCompletedEventArgs; any other argument type would throw InvalidCastException
            ' here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CopyElementsToSoftwarePackageVolume2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped binding: the request body is one element named after the operation
    ''' in the given namespace, with one child element per parameter, named after that parameter.
    ''' The empty first argument sends an empty SOAPAction. Renaming a parameter therefore changes
    ''' the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteElementsFromSoftwarePackageVolume(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageVolumeSubPath() As String)
        ' Invoke blocks until the response arrives and serializes the array by position against
        ' this method's parameters. A SOAP fault is thrown as a SoapException. Nothing is read
        ' from the returned array because the operation has no return value. A Nothing id is sent
        ' as an explicit nil element, not left out, and each array entry is written as a
        ' stringElements child.
        Me.Invoke("DeleteElementsFromSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking. The name string must still match the blocking
    ''' method exactly, since the serialization settings are looked up there and not on this method.
    ''' The callback runs when the call finishes, and asyncState comes back through
    ''' IAsyncResult.AsyncState.
    ''' </summary>
    Public Function BeginDeleteElementsFromSoftwarePackageVolume(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteElementsFromSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath}, callback, asyncState)
    End Function
    
    Public Sub EndDeleteElementsFromSoftwarePackageVolume(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits if the call is still running and rethrows any transport error or SOAP
        ' fault. It needs the IAsyncResult returned by the matching Begin call, even though there
        ' is no value to collect.
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Overload with no user state. Passing Nothing means CancelAsync cannot single out this call,
    ''' and the Completed event reports a Nothing UserState.
    ''' </summary>
    Public Overloads Sub DeleteElementsFromSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String)
        Me.DeleteElementsFromSoftwarePackageVolumeAsync(sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, Nothing)
    End Sub
    
    Public Overloads Sub DeleteElementsFromSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal userState As Object)
        ' Builds the callback delegate on the first asynchronous call and keeps it in a field, so
        ' later calls reuse one instance.
        If (Me.DeleteElementsFromSoftwarePackageVolumeOperationCompleted Is Nothing) Then
            Me.DeleteElementsFromSoftwarePackageVolumeOperationCompleted = AddressOf Me.OnDeleteElementsFromSoftwarePackageVolumeOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call ends, the stored delegate receives an
        ' InvokeCompletedEventArgs on the synchronization context captured at this call, such as
        ' the UI thread in a forms application. A non-Nothing userState is handed back in the
        ' event and is the key CancelAsync uses to find the call.
        Me.InvokeAsync("DeleteElementsFromSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath}, Me.DeleteElementsFromSoftwarePackageVolumeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same shape as the copy handler: the delete operation has no return value, so Results are not
    ''' forwarded, and a failure reaches the caller only through the Error property of the raised
    ''' event.
    ''' </summary>
    Private Sub OnDeleteElementsFromSoftwarePackageVolumeOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteElementsFromSoftwarePackageVolumeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteElementsFromSoftwarePackageVolumeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends eight values in a fixed order: the session, two procedure ids, the order properties
    ''' object as a nested element, the container id, and three id arrays written as stringElements
    ''' items. The reply element is named CreateActivateSoftwareJobReturn and is nillable, so a nil
    ''' reply reaches the caller as Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateActivateSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageInstallationIds() As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("CreateActivateSoftwareJobReturn", IsNullable:=true)> String
        ' Invoke returns an object array with the return value first and any out values after it;
        ' only index 0 is used here. When the reply carries a string, results(0) already holds a
        ' String and CType only converts the reference; a nil reply gives Nothing.
        Dim results() As Object = Me.Invoke("CreateActivateSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The argument array must list the values in the order of CreateActivateSoftwareJob's
    ''' parameters, because the serializer pairs them by position with that method's signature.
    ''' </summary>
    Public Function BeginCreateActivateSoftwareJob(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateActivateSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    Public Function EndCreateActivateSoftwareJob(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows any failure of the request. On success, element 0 is the same string
        ' the blocking form would have returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing user state, so the Completed event can't tell this call apart from
    ''' other pending calls.
    ''' </summary>
    Public Overloads Sub CreateActivateSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        Me.CreateActivateSoftwareJobAsync(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds, Nothing)
    End Sub
    
    Public Overloads Sub CreateActivateSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        If (Me.CreateActivateSoftwareJobOperationCompleted Is Nothing) Then
            Me.CreateActivateSoftwareJobOperationCompleted = AddressOf Me.OnCreateActivateSoftwareJobOperationCompleted
        End If
        ' Uses the same name and argument order as the blocking call. The stored delegate routes
        ' completion to OnCreateActivateSoftwareJobOperationCompleted.
        Me.InvokeAsync("CreateActivateSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, Me.CreateActivateSoftwareJobOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed event only when someone subscribed to it.
    ''' </summary>
    Private Sub OnCreateActivateSoftwareJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateActivateSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the handlers for operations with no return value, this one passes the whole
            ' Results array on with Error and Cancelled, so the returned string reaches the
            ' handler without a call to the End method.
            RaiseEvent CreateActivateSoftwareJobCompleted(Me, New CreateActivateSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Configure uses the same eight-value message as Activate; only the wrapper element and the
    ''' reply element name, CreateConfigureSoftwareJobReturn, differ. The XmlArrayAttribute and
    ''' XmlArrayItemAttribute on softwarePackageInstallationIds are listed in another order, which
    ''' does not change the XML.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateConfigureSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageInstallationIds() As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("CreateConfigureSoftwareJobReturn", IsNullable:=true)> String
        ' Same pattern: a blocking call, then the string from results(0), or Nothing for a nil
        ' reply.
        Dim results() As Object = Me.Invoke("CreateConfigureSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateConfigureSoftwareJob(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Name and argument order must match the blocking CreateConfigureSoftwareJob.
        Return Me.BeginInvoke("CreateConfigureSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    Public Function EndCreateConfigureSoftwareJob(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows failures of the request; otherwise returns element 0 as a String.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateConfigureSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        ' Forwards with a Nothing user state.
        Me.CreateConfigureSoftwareJobAsync(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds, Nothing)
    End Sub
    
    Public Overloads Sub CreateConfigureSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        ' The delegate field is created once, on the first Async call, and reused after that.
        If (Me.CreateConfigureSoftwareJobOperationCompleted Is Nothing) Then
            Me.CreateConfigureSoftwareJobOperationCompleted = AddressOf Me.OnCreateConfigureSoftwareJobOperationCompleted
        End If
        ' Completion goes to OnCreateConfigureSoftwareJobOperationCompleted through the stored
        ' delegate.
        Me.InvokeAsync("CreateConfigureSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, Me.CreateConfigureSoftwareJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateConfigureSoftwareJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateConfigureSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry Results, so the handler receives the reply string together
            ' with any error.
            RaiseEvent CreateConfigureSoftwareJobCompleted(Me, New CreateConfigureSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uninstall sends the same eight-value message as Activate and Configure, with
    ''' CreateUninstallSoftwareJobReturn as the nillable reply element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUninstallSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageInstallationIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("CreateUninstallSoftwareJobReturn", IsNullable:=true)> String
        ' Argument order follows this method's parameter list, and the reply string is taken from
        ' index 0.
        Dim results() As Object = Me.Invoke("CreateUninstallSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateUninstallSoftwareJob(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name string must equal the blocking method's name so the library finds its
        ' serialization settings.
        Return Me.BeginInvoke("CreateUninstallSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    Public Function EndCreateUninstallSoftwareJob(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows any error of the call; otherwise returns the reply string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateUninstallSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        ' Forwards with a Nothing user state.
        Me.CreateUninstallSoftwareJobAsync(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds, Nothing)
    End Sub
    
    Public Overloads Sub CreateUninstallSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwareJobOrderProperties As CreateSoftwareJobOrderProperties, ByVal softwareJobContainerId As String, ByVal softwarePackageInstallationIds() As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        ' Builds the completion delegate once and reuses it on later calls.
        If (Me.CreateUninstallSoftwareJobOperationCompleted Is Nothing) Then
            Me.CreateUninstallSoftwareJobOperationCompleted = AddressOf Me.OnCreateUninstallSoftwareJobOperationCompleted
        End If
        ' Returns at once; completion goes to OnCreateUninstallSoftwareJobOperationCompleted.
        Me.InvokeAsync("CreateUninstallSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderProperties, softwareJobContainerId, softwarePackageInstallationIds, unitGroupIds, unitIds}, Me.CreateUninstallSoftwareJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUninstallSoftwareJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateUninstallSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the Results array on so the reply string reaches the event handler.
            RaiseEvent CreateUninstallSoftwareJobCompleted(Me, New CreateUninstallSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Install sends six values instead of eight: it has no install procedure id and no
    ''' installation id array. The order properties parameter is named softwareJobOrder, and the
    ''' container parameter is spelled softwarejobContainerId. In wrapped literal style these names
    ''' become the element names, so changing their spelling would change what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrder As CreateSoftwareJobOrderProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarejobContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
            System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("CreateInstallSoftwareJobReturn", IsNullable:=true)> String
        ' The array follows the six-parameter order: session, procedure id, order, container id,
        ' group ids, unit ids.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwareJobOrder, softwarejobContainerId, unitGroupIds, unitIds})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateInstallSoftwareJob(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrder As CreateSoftwareJobOrderProperties, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must pass the same six values in the same order as the blocking method, whose signature
        ' the library uses for serialization.
        Return Me.BeginInvoke("CreateInstallSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwareJobOrder, softwarejobContainerId, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    Public Function EndCreateInstallSoftwareJob(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows a failed call; otherwise element 0 is the reply string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateInstallSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrder As CreateSoftwareJobOrderProperties, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        ' Forwards with a Nothing user state.
        Me.CreateInstallSoftwareJobAsync(sessionId, softwarePackageProcedureId, softwareJobOrder, softwarejobContainerId, unitGroupIds, unitIds, Nothing)
    End Sub
    
    Public Overloads Sub CreateInstallSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrder As CreateSoftwareJobOrderProperties, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        ' Builds the completion delegate on first use.
        If (Me.CreateInstallSoftwareJobOperationCompleted Is Nothing) Then
            Me.CreateInstallSoftwareJobOperationCompleted = AddressOf Me.OnCreateInstallSoftwareJobOperationCompleted
        End If
        ' Returns at once; the stored delegate routes completion to
        ' OnCreateInstallSoftwareJobOperationCompleted.
        Me.InvokeAsync("CreateInstallSoftwareJob", New Object() {sessionId, softwarePackageProcedureId, softwareJobOrder, softwarejobContainerId, unitGroupIds, unitIds}, Me.CreateInstallSoftwareJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateInstallSoftwareJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateInstallSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState to the typed arguments for the
            ' handler.
            RaiseEvent CreateInstallSoftwareJobCompleted(Me, New CreateInstallSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns two values: the job id in a reply element named softwareJobId, and the container id
    ''' through the ByRef parameter. The request array below holds only the three inputs, so
    ''' whatever the caller puts in softwareJobContainerId is not sent; it is only overwritten from
    ''' the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef softwareJobContainerId As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' The request carries three values. The returned array holds the return value at index 0,
        ' followed by the out value.
        Dim results() As Object = Me.Invoke("FindSoftwareJob", New Object() {sessionId, softwarePackageInstallProcedureId, softwarePackageProcedureId})
        ' Index 1 is the container id from the reply. If the reply marks it nil, the caller's
        ' variable becomes Nothing.
        softwareJobContainerId = CType(results(1),String)
        Return CType(results(0),String)
    End Function
    
    Public Function BeginFindSoftwareJob(ByVal sessionId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwarePackageProcedureId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginFindSoftwareJob has no container parameter because the value is only received. It
        ' is collected later through EndFindSoftwareJob.
        Return Me.BeginInvoke("FindSoftwareJob", New Object() {sessionId, softwarePackageInstallProcedureId, softwarePackageProcedureId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The caller passes a variable by reference to receive the container id. Failures are rethrown
    ''' before either value is assigned.
    ''' </summary>
    Public Function EndFindSoftwareJob(ByVal asyncResult As System.IAsyncResult, ByRef softwareJobContainerId As String) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        softwareJobContainerId = CType(results(1),String)
        ' As in the blocking form: index 0 is the job id, index 1 (read just above) is the
        ' container id.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub FindSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwarePackageProcedureId As String)
        ' Forwards with a Nothing user state.
        Me.FindSoftwareJobAsync(sessionId, softwarePackageInstallProcedureId, softwarePackageProcedureId, Nothing)
    End Sub
    
    Public Overloads Sub FindSoftwareJobAsync(ByVal sessionId As String, ByVal softwarePackageInstallProcedureId As String, ByVal softwarePackageProcedureId As String, ByVal userState As Object)
        ' Builds the completion delegate once and reuses it.
        If (Me.FindSoftwareJobOperationCompleted Is Nothing) Then
            Me.FindSoftwareJobOperationCompleted = AddressOf Me.OnFindSoftwareJobOperationCompleted
        End If
        ' Only the three inputs are sent; the container id comes back inside the Results array of
        ' the completion.
        Me.InvokeAsync("FindSoftwareJob", New Object() {sessionId, softwarePackageInstallProcedureId, softwarePackageProcedureId}, Me.FindSoftwareJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindSoftwareJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments get the full Results array, so the handler can reach both the
            ' job id at index 0 and the container id at index 1.
            RaiseEvent FindSoftwareJobCompleted(Me, New FindSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
