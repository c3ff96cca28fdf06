' Client-side SOAP proxy and XML data classes for a remote management service. The proxy sends
' calls that read and write files on software package volumes, fetch the editable file extensions,
' fetch a job container priority restriction, and poll whether a file copy is running. The classes
' below carry group, job, job container and mask settings through XmlSerializer. Calls are offered
' as blocking Invoke methods, as Begin/End pairs over BeginInvoke and EndInvoke, and as
' event-based XxxAsync methods, which finish through a lazily created callback that raises a
' Completed event. Optional values are sent as Nullable fields paired with XmlIgnore'd
' XxxSpecified flags, and those flags decide whether an element is written at all.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' There is one completion delegate per async operation. The matching XxxAsync method creates
    ''' it on its first call, and every later call on this proxy instance reuses it, so repeated
    ''' calls allocate no new delegate.
    ''' </summary>
    Private ReadVolumeFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private WriteVolumeFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetEditableVolumeFileExtensionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobContainerRestrictPriorityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSDFileCopyOperationStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These Completed events are raised from the XxxAsync completion path. Under the event-based
    ''' pattern used by InvokeAsync, handlers run on the synchronization context that was current
    ''' when the XxxAsync call was made, such as a UI thread.
    ''' </summary>
    Public Event ReadVolumeFileCompleted As ReadVolumeFileCompletedEventHandler
    
    Public Event WriteVolumeFileCompleted As WriteVolumeFileCompletedEventHandler
    
    Public Event GetEditableVolumeFileExtensionsCompleted As GetEditableVolumeFileExtensionsCompletedEventHandler
    
    Public Event JobContainerRestrictPriorityCompleted As JobContainerRestrictPriorityCompletedEventHandler
    
    Public Event GetSDFileCopyOperationStatusCompleted As GetSDFileCopyOperationStatusCompletedEventHandler
    
    ''' <summary>
    ''' The argument array puts volumeSubPath before volumeFileName. The array is bound by position
    ''' to the parameters of the ReadVolumeFile SOAP method, so this order must match that method.
    ''' WriteVolumeFile uses the opposite order and sends volumeFileName first.
    ''' </summary>
    Public Overloads Sub ReadVolumeFileAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal volumeSubPath As String, ByVal volumeFileName As String, ByVal userState As Object)
        ' The null check creates the delegate only once. Later calls skip the assignment and pass
        ' the same instance.
        If (Me.ReadVolumeFileOperationCompleted Is Nothing) Then
            Me.ReadVolumeFileOperationCompleted = AddressOf Me.OnReadVolumeFileOperationCompleted
        End If
        ' InvokeAsync returns at once. The reply, error or cancellation comes back later through
        ' OnReadVolumeFileOperationCompleted together with this userState, which is how a caller
        ' running several reads tells their completions apart.
        Me.InvokeAsync("ReadVolumeFile", New Object() {sessionId, softwarePackageVolumeId, volumeSubPath, volumeFileName}, Me.ReadVolumeFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the callback target for InvokeAsync. arg is the InvokeCompletedEventArgs that the
    ''' base class posts when the call ends.
    ''' </summary>
    Private Sub OnReadVolumeFileOperationCompleted(ByVal arg As Object)
        ' ReadVolumeFileCompletedEvent is the backing delegate that VB creates for the event.
        ' Testing it for Nothing skips building event args when no handler is attached.
        If (Not (Me.ReadVolumeFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so handlers see
            ' exactly what the base class reported, including a failure in Error.
            RaiseEvent ReadVolumeFileCompleted(Me, New ReadVolumeFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking write of contents into a volume file, using document/literal wrapped style. The
    ''' five parameters become child elements of a WriteVolumeFile request element, and because of
    ''' IsNullable each one is written as xsi:nil when it is Nothing. Nothing is returned, so a
    ''' server fault surfaces only as a SoapException thrown from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub WriteVolumeFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal volumeFileName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal volumeSubPath As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal contents As String)
        ' Invoke binds this array to the parameters by position. Swapping volumeFileName and
        ' volumeSubPath here would send each value under the other's element name.
        Me.Invoke("WriteVolumeFile", New Object() {sessionId, softwarePackageVolumeId, volumeFileName, volumeSubPath, contents})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking and hands back an IAsyncResult. That result must be
    ''' passed to EndWriteVolumeFile to complete the call and to observe any failure.
    ''' </summary>
    Public Function BeginWriteVolumeFile(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal volumeFileName As String, ByVal volumeSubPath As String, ByVal contents As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("WriteVolumeFile", New Object() {sessionId, softwarePackageVolumeId, volumeFileName, volumeSubPath, contents}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits for the call if it is still running and rethrows any exception it raised.
    ''' There is no result to return.
    ''' </summary>
    Public Sub EndWriteVolumeFile(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. Callers that issue several writes at
    ''' once and need to match completions, or cancel one of them, should use the overload that
    ''' takes a userState.
    ''' </summary>
    Public Overloads Sub WriteVolumeFileAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal volumeFileName As String, ByVal volumeSubPath As String, ByVal contents As String)
        Me.WriteVolumeFileAsync(sessionId, softwarePackageVolumeId, volumeFileName, volumeSubPath, contents, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup as ReadVolumeFileAsync. The argument order here follows
    ''' WriteVolumeFile, with the file name before the sub path.
    ''' </summary>
    Public Overloads Sub WriteVolumeFileAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal volumeFileName As String, ByVal volumeSubPath As String, ByVal contents As String, ByVal userState As Object)
        If (Me.WriteVolumeFileOperationCompleted Is Nothing) Then
            Me.WriteVolumeFileOperationCompleted = AddressOf Me.OnWriteVolumeFileOperationCompleted
        End If
        Me.InvokeAsync("WriteVolumeFile", New Object() {sessionId, softwarePackageVolumeId, volumeFileName, volumeSubPath, contents}, Me.WriteVolumeFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This raises plain AsyncCompletedEventArgs because the operation has no return value, so
    ''' invokeArgs.Results is not used.
    ''' </summary>
    Private Sub OnWriteVolumeFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.WriteVolumeFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WriteVolumeFileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the reply's extensions element as one String. The return is marked IsNullable, so a
    ''' nil element comes back as Nothing, and callers must check for it before parsing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEditableVolumeFileExtensions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("extensions", IsNullable:=true)> String
        ' Invoke returns the reply values in an array with the return value first, so results(0)
        ' holds the extensions String.
        Dim results() As Object = Me.Invoke("GetEditableVolumeFileExtensions", New Object() {sessionId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of GetEditableVolumeFileExtensions. Pair it with
    ''' EndGetEditableVolumeFileExtensions, using the IAsyncResult returned here.
    ''' </summary>
    Public Function BeginGetEditableVolumeFileExtensions(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetEditableVolumeFileExtensions", New Object() {sessionId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same unpacking as the blocking method: results(0) is the return value, and any failure of
    ''' the call is rethrown by EndInvoke before the index is read.
    ''' </summary>
    Public Function EndGetEditableVolumeFileExtensions(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so the completion cannot be told apart from other calls that
    ''' also used Nothing.
    ''' </summary>
    Public Overloads Sub GetEditableVolumeFileExtensionsAsync(ByVal sessionId As String)
        Me.GetEditableVolumeFileExtensionsAsync(sessionId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup as the other XxxAsync methods. The result reaches handlers through
    ''' GetEditableVolumeFileExtensionsCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetEditableVolumeFileExtensionsAsync(ByVal sessionId As String, ByVal userState As Object)
        If (Me.GetEditableVolumeFileExtensionsOperationCompleted Is Nothing) Then
            Me.GetEditableVolumeFileExtensionsOperationCompleted = AddressOf Me.OnGetEditableVolumeFileExtensionsOperationCompleted
        End If
        Me.InvokeAsync("GetEditableVolumeFileExtensions", New Object() {sessionId}, Me.GetEditableVolumeFileExtensionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the reply array so the typed event args can expose the String result. It does
    ''' nothing if no handler is attached.
    ''' </summary>
    Private Sub OnGetEditableVolumeFileExtensionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEditableVolumeFileExtensionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEditableVolumeFileExtensionsCompleted(Me, New GetEditableVolumeFileExtensionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the priorityRestriction element as an Integer. Unlike the String operations, this
    ''' return carries no IsNullable setting, and an Integer cannot hold Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JobContainerRestrictPriority(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("priorityRestriction")> Integer
        ' results(0) holds the boxed return value, and CType unboxes it to Integer.
        Dim results() As Object = Me.Invoke("JobContainerRestrictPriority", New Object() {sessionId})
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin half of the Begin/End pair. The IAsyncResult it returns must later be passed to
    ''' EndJobContainerRestrictPriority.
    ''' </summary>
    Public Function BeginJobContainerRestrictPriority(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("JobContainerRestrictPriority", New Object() {sessionId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any call failure from EndInvoke, otherwise unboxes results(0) to Integer.
    ''' </summary>
    Public Function EndJobContainerRestrictPriority(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Overload without userState, which sends Nothing in its place.
    ''' </summary>
    Public Overloads Sub JobContainerRestrictPriorityAsync(ByVal sessionId As String)
        Me.JobContainerRestrictPriorityAsync(sessionId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the shared completion delegate, then queues the call.
    ''' </summary>
    Public Overloads Sub JobContainerRestrictPriorityAsync(ByVal sessionId As String, ByVal userState As Object)
        If (Me.JobContainerRestrictPriorityOperationCompleted Is Nothing) Then
            Me.JobContainerRestrictPriorityOperationCompleted = AddressOf Me.OnJobContainerRestrictPriorityOperationCompleted
        End If
        Me.InvokeAsync("JobContainerRestrictPriority", New Object() {sessionId}, Me.JobContainerRestrictPriorityOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the results in JobContainerRestrictPriorityCompletedEventArgs so handlers can read the
    ''' Integer together with Error and Cancelled.
    ''' </summary>
    Private Sub OnJobContainerRestrictPriorityOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobContainerRestrictPriorityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobContainerRestrictPriorityCompleted(Me, New JobContainerRestrictPriorityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the isRunning element as one Boolean, read at the moment of the call. A caller
    ''' waiting for the value to change has to call again.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSDFileCopyOperationStatus(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("isRunning")> Boolean
        ' The reply's single value comes back in results(0) and is unboxed to Boolean.
        Dim results() As Object = Me.Invoke("GetSDFileCopyOperationStatus", New Object() {sessionId})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the same status query. Finish it with EndGetSDFileCopyOperationStatus.
    ''' </summary>
    Public Function BeginGetSDFileCopyOperationStatus(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSDFileCopyOperationStatus", New Object() {sessionId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure from the call, otherwise returns results(0) as Boolean.
    ''' </summary>
    Public Function EndGetSDFileCopyOperationStatus(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Sends Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSDFileCopyOperationStatusAsync(ByVal sessionId As String)
        Me.GetSDFileCopyOperationStatusAsync(sessionId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup. The completion is reported through
    ''' GetSDFileCopyOperationStatusCompleted.
    ''' </summary>
    Public Overloads Sub GetSDFileCopyOperationStatusAsync(ByVal sessionId As String, ByVal userState As Object)
        If (Me.GetSDFileCopyOperationStatusOperationCompleted Is Nothing) Then
            Me.GetSDFileCopyOperationStatusOperationCompleted = AddressOf Me.OnGetSDFileCopyOperationStatusOperationCompleted
        End If
        Me.InvokeAsync("GetSDFileCopyOperationStatus", New Object() {sessionId}, Me.GetSDFileCopyOperationStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed Completed event only when a handler is attached.
    ''' </summary>
    Private Sub OnGetSDFileCopyOperationStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSDFileCopyOperationStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSDFileCopyOperationStatusCompleted(Me, New GetSDFileCopyOperationStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Exposes the base CancelAsync unchanged. It cancels the pending XxxAsync call started with
    ''' the same userState, and that call's Completed event then reports Cancelled as True.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
End Class

''' <summary>
''' Values for creating a group: a label and a description, each paired with a Supplied flag. The
''' Supplied properties carry no XmlIgnore, so XmlSerializer writes them as ordinary boolean
''' elements next to the values. They do not control whether groupLabel or groupDescription is
''' written, unlike the XxxSpecified properties elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateUnitGroupProperties
    
    Private groupLabelField As String
    
    Private groupLabelSuppliedField As Boolean
    
    Private groupDescriptionField As String
    
    Private groupDescriptionSuppliedField As Boolean
    
    ''' <summary>
    ''' Because of IsNullable, a label left as Nothing is still written, as an xsi:nil element,
    ''' rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False, and setting groupLabel does not change it, so a caller has to set both
    ''' properties explicitly.
    ''' </summary>
    Public Property groupLabelSupplied() As Boolean
        Get
            Return Me.groupLabelSuppliedField
        End Get
        Set
            Me.groupLabelSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            Me.groupDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as groupLabelSupplied: it is independent of groupDescription and is always
    ''' serialized.
    ''' </summary>
    Public Property groupDescriptionSupplied() As Boolean
        Get
            Return Me.groupDescriptionSuppliedField
        End Get
        Set
            Me.groupDescriptionSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' A set of independent Boolean switches for a software job, each serialized as its own element in
''' declaration order. Boolean is a value type and no flag has a Specified partner, so every element
''' is always written. An untouched flag is therefore sent as false rather than omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobOperationMask3
    
    ''' <summary>
    ''' These are plain backing fields that all start as False. The properties do no validation, so
    ''' any combination of flags can be set.
    ''' </summary>
    Private reInstallField As Boolean
    
    Private runOfflineFromSSField As Boolean
    
    Private promptUserField As Boolean
    
    Private noPromptCancelField As Boolean
    
    Private execPromptTimeoutField As Boolean
    
    Private runAtShutdownField As Boolean
    
    Private enableUserInteractionField As Boolean
    
    Private shieldField As Boolean
    
    Private calendarControlField As Boolean
    
    Private resolveQueryGroupsField As Boolean
    
    Private autoDeliverItemField As Boolean
    
    Private renewFailedOnlyField As Boolean
    
    Private reRunField As Boolean
    
    Public Property reInstall() As Boolean
        Get
            Return Me.reInstallField
        End Get
        Set
            Me.reInstallField = value
        End Set
    End Property
    
    Public Property runOfflineFromSS() As Boolean
        Get
            Return Me.runOfflineFromSSField
        End Get
        Set
            Me.runOfflineFromSSField = value
        End Set
    End Property
    
    Public Property promptUser() As Boolean
        Get
            Return Me.promptUserField
        End Get
        Set
            Me.promptUserField = value
        End Set
    End Property
    
    Public Property noPromptCancel() As Boolean
        Get
            Return Me.noPromptCancelField
        End Get
        Set
            Me.noPromptCancelField = value
        End Set
    End Property
    
    Public Property execPromptTimeout() As Boolean
        Get
            Return Me.execPromptTimeoutField
        End Get
        Set
            Me.execPromptTimeoutField = value
        End Set
    End Property
    
    Public Property runAtShutdown() As Boolean
        Get
            Return Me.runAtShutdownField
        End Get
        Set
            Me.runAtShutdownField = value
        End Set
    End Property
    
    Public Property enableUserInteraction() As Boolean
        Get
            Return Me.enableUserInteractionField
        End Get
        Set
            Me.enableUserInteractionField = value
        End Set
    End Property
    
    Public Property shield() As Boolean
        Get
            Return Me.shieldField
        End Get
        Set
            Me.shieldField = value
        End Set
    End Property
    
    Public Property calendarControl() As Boolean
        Get
            Return Me.calendarControlField
        End Get
        Set
            Me.calendarControlField = value
        End Set
    End Property
    
    Public Property resolveQueryGroups() As Boolean
        Get
            Return Me.resolveQueryGroupsField
        End Get
        Set
            Me.resolveQueryGroupsField = value
        End Set
    End Property
    
    Public Property autoDeliverItem() As Boolean
        Get
            Return Me.autoDeliverItemField
        End Get
        Set
            Me.autoDeliverItemField = value
        End Set
    End Property
    
    Public Property renewFailedOnly() As Boolean
        Get
            Return Me.renewFailedOnlyField
        End Get
        Set
            Me.renewFailedOnlyField = value
        End Set
    End Property
    
    Public Property reRun() As Boolean
        Get
            Return Me.reRunField
        End Get
        Set
            Me.reRunField = value
        End Set
    End Property
End Class

''' <summary>
''' Settings for a software job. It holds names and ids as Strings, two schedule values of this
''' file's own DateTime class, an operation mask and two boot masks, and three optional values.
''' Reference-typed members marked IsNullable are written as xsi:nil when Nothing. The three
''' Nullable members are written only when their matching Specified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class JobProperties
    
    Private jobNameField As String
    
    Private procedureIdField As String
    
    Private taskField As SoftwarePackageProcedureTask
    
    Private installProcedureIdField As String
    
    ''' <summary>
    ''' DateTime here resolves to the class declared in this file, not System.DateTime, because a
    ''' type in the containing namespace is found before imported ones. It therefore carries only
    ''' year through minute.
    ''' </summary>
    Private deliveryDateField As DateTime
    
    Private executionDateField As DateTime
    
    Private userMessageField As String
    
    Private opMaskField As SoftwareJobOperationMask3
    
    Private bootBeforeMaskField As SoftwareJobBootMask3
    
    Private bootAfterMaskField As SoftwareJobBootMask3
    
    Private deliveryCalendarField As String
    
    Private timeoutHoursField As System.Nullable(Of Long)
    
    Private timeoutHoursFieldSpecified As Boolean
    
    Private promptTimeoutHoursField As System.Nullable(Of Long)
    
    Private promptTimeoutHoursFieldSpecified As Boolean
    
    Private startWhenField As System.Nullable(Of SoftwareJobStartupTime)
    
    Private startWhenFieldSpecified As Boolean
    
    Private userParametersField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set
            Me.jobNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property procedureId() As String
        Get
            Return Me.procedureIdField
        End Get
        Set
            Me.procedureIdField = value
        End Set
    End Property
    
    Public Property task() As SoftwarePackageProcedureTask
        Get
            Return Me.taskField
        End Get
        Set
            Me.taskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property installProcedureId() As String
        Get
            Return Me.installProcedureIdField
        End Get
        Set
            Me.installProcedureIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deliveryDate() As DateTime
        Get
            Return Me.deliveryDateField
        End Get
        Set
            Me.deliveryDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property executionDate() As DateTime
        Get
            Return Me.executionDateField
        End Get
        Set
            Me.executionDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            Me.userMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If opMask is left as Nothing, a nil element is sent, not a mask with every flag False.
    ''' Assign an instance to send explicit switches.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property opMask() As SoftwareJobOperationMask3
        Get
            Return Me.opMaskField
        End Get
        Set
            Me.opMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' bootBeforeMask and bootAfterMask share one type. Assigning the same instance to both sends
    ''' identical flags in both elements, and later changes to that instance affect both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set
            Me.deliveryCalendarField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value alone does not decide whether this element is sent; timeoutHoursSpecified does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property timeoutHours() As System.Nullable(Of Long)
        Get
            Return Me.timeoutHoursField
        End Get
        Set
            Me.timeoutHoursField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer reads this flag to decide whether timeoutHours is written at all. For example,
    ''' timeoutHours = 4 with this flag False sends nothing, while this flag True with timeoutHours
    ''' Nothing sends a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property timeoutHoursSpecified() As Boolean
        Get
            Return Me.timeoutHoursFieldSpecified
        End Get
        Set
            Me.timeoutHoursFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property promptTimeoutHours() As System.Nullable(Of Long)
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set
            Me.promptTimeoutHoursField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as timeoutHoursSpecified. Assigning promptTimeoutHours does not set this flag,
    ''' so it must be set separately.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property promptTimeoutHoursSpecified() As Boolean
        Get
            Return Me.promptTimeoutHoursFieldSpecified
        End Get
        Set
            Me.promptTimeoutHoursFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable wrapper over the SoftwareJobStartupTime value type, with the same Specified rule as
    ''' the timeout values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property startWhen() As System.Nullable(Of SoftwareJobStartupTime)
        Get
            Return Me.startWhenField
        End Get
        Set
            Me.startWhenField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False omits startWhen from the request whatever value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property startWhenSpecified() As Boolean
        Get
            Return Me.startWhenFieldSpecified
        End Get
        Set
            Me.startWhenFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set
            Me.userParametersField = value
        End Set
    End Property
End Class

''' <summary>
''' A minimal date and time carried as five Integers, year through minute, with no seconds and no
''' time zone. There is no conversion to or from System.DateTime here, so callers copy the fields
''' across themselves. For example, a time of 14:05 becomes hour 14 and minute 5, and any seconds
''' are dropped. The setters do not check ranges.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DateTime
    
    ''' <summary>
    ''' All five fields start at 0 on a new instance. None is optional, so a zero value is sent as
    ''' it is.
    ''' </summary>
    Private yearField As Integer
    
    Private monthField As Integer
    
    Private dayOfMonthField As Integer
    
    Private hourField As Integer
    
    Private minuteField As Integer
    
    Public Property year() As Integer
        Get
            Return Me.yearField
        End Get
        Set
            Me.yearField = value
        End Set
    End Property
    
    Public Property month() As Integer
        Get
            Return Me.monthField
        End Get
        Set
            Me.monthField = value
        End Set
    End Property
    
    Public Property dayOfMonth() As Integer
        Get
            Return Me.dayOfMonthField
        End Get
        Set
            Me.dayOfMonthField = value
        End Set
    End Property
    
    Public Property hour() As Integer
        Get
            Return Me.hourField
        End Get
        Set
            Me.hourField = value
        End Set
    End Property
    
    Public Property minute() As Integer
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
End Class

''' <summary>
''' Reboot, logoff and shutdown switches, used by JobProperties for both its before and after masks.
''' All six are plain Booleans that default to False and are always serialized. The class does not
''' stop choices such as noReboot and reboot from both being True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobBootMask3
    
    Private noRebootField As Boolean
    
    Private rebootField As Boolean
    
    Private logoffField As Boolean
    
    Private rebootAfterLastField As Boolean
    
    Private logoffAfterLastField As Boolean
    
    Private shutdownAfterLastField As Boolean
    
    Public Property noReboot() As Boolean
        Get
            Return Me.noRebootField
        End Get
        Set
            Me.noRebootField = value
        End Set
    End Property
    
    Public Property reboot() As Boolean
        Get
            Return Me.rebootField
        End Get
        Set
            Me.rebootField = value
        End Set
    End Property
    
    Public Property logoff() As Boolean
        Get
            Return Me.logoffField
        End Get
        Set
            Me.logoffField = value
        End Set
    End Property
    
    Public Property rebootAfterLast() As Boolean
        Get
            Return Me.rebootAfterLastField
        End Get
        Set
            Me.rebootAfterLastField = value
        End Set
    End Property
    
    Public Property logoffAfterLast() As Boolean
        Get
            Return Me.logoffAfterLastField
        End Get
        Set
            Me.logoffAfterLastField = value
        End Set
    End Property
    
    Public Property shutdownAfterLast() As Boolean
        Get
            Return Me.shutdownAfterLastField
        End Get
        Set
            Me.shutdownAfterLastField = value
        End Set
    End Property
End Class

''' <summary>
''' Settings for a job container. It holds name, user message and template id as Strings, plus an
''' optional priority, linkage type and three Boolean options. Every Nullable member has an
''' XmlIgnore'd Specified partner that must be True for the element to be written. For example,
''' priority = 5 with prioritySpecified True writes a priority element containing 5, while leaving
''' prioritySpecified False omits priority entirely.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class JobContainerProperties
    
    Private nameField As String
    
    Private priorityField As System.Nullable(Of Integer)
    
    Private priorityFieldSpecified As Boolean
    
    Private userMessageField As String
    
    Private jobLinkageField As System.Nullable(Of SoftwareJobLinkageType)
    
    Private jobLinkageFieldSpecified As Boolean
    
    ''' <summary>
    ''' Once rollBackSpecified is True, three outcomes are possible: True, False, or Nothing sent as
    ''' a nil element. With the flag False the element is absent, which is a separate outcome in the
    ''' request.
    ''' </summary>
    Private rollBackField As System.Nullable(Of Boolean)
    
    Private rollBackFieldSpecified As Boolean
    
    Private cascadeField As System.Nullable(Of Boolean)
    
    Private cascadeFieldSpecified As Boolean
    
    Private openTicketOnFailureField As System.Nullable(Of Boolean)
    
    Private openTicketOnFailureFieldSpecified As Boolean
    
    Private templateIdField As String
    
    ''' <summary>
    ''' With IsNullable, a name left as Nothing is still sent, as an xsi:nil element, rather than
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property priority() As System.Nullable(Of Integer)
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning priority does not set this flag. If it is left False, priority is silently left
    ''' out of the request.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property prioritySpecified() As Boolean
        Get
            Return Me.priorityFieldSpecified
        End Get
        Set
            Me.priorityFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            Me.userMessageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobLinkage() As System.Nullable(Of SoftwareJobLinkageType)
        Get
            Return Me.jobLinkageField
        End Get
        Set
            Me.jobLinkageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether jobLinkage is written, following the same rule as prioritySpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jobLinkageSpecified() As Boolean
        Get
            Return Me.jobLinkageFieldSpecified
        End Get
        Set
            Me.jobLinkageFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property rollBack() As System.Nullable(Of Boolean)
        Get
            Return Me.rollBackField
        End Get
        Set
            Me.rollBackField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property rollBackSpecified() As Boolean
        Get
            Return Me.rollBackFieldSpecified
        End Get
        Set
            Me.rollBackFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property cascade() As System.Nullable(Of Boolean)
        Get
            Return Me.cascadeField
        End Get
        Set
            Me.cascadeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' cascade follows the same three-state rule as rollBack. This flag must be True for any
    ''' cascade value, including Nothing, to appear in the request.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cascadeSpecified() As Boolean
        Get
            Return Me.cascadeFieldSpecified
        End Get
        Set
            Me.cascadeFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property openTicketOnFailure() As System.Nullable(Of Boolean)
        Get
            Return Me.openTicketOnFailureField
        End Get
        Set
            Me.openTicketOnFailureField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing for openTicketOnFailure: the element is written only when this flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property openTicketOnFailureSpecified() As Boolean
        Get
            Return Me.openTicketOnFailureFieldSpecified
        End Get
        Set
            Me.openTicketOnFailureFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' templateId has no Specified partner. Like the other IsNullable Strings here, it is sent as
    ''' nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property templateId() As String
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
        End Set
    End Property
End Class
