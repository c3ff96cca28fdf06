' Sends nine named operations to a SOAP service through the inherited SoapHttpClientProtocol
' machinery: creating, setting and reading software job containers, policies, package groups and
' procedure groups. Each operation has a blocking call through Invoke, a Begin/End pair for the
' IAsyncResult pattern, and an event-based ...Async call whose completion goes through a private
' handler cached in a delegate field. Every entry point passes its arguments as an object array in
' the attributed method's parameter order. The base class finds the SOAP mapping by the blocking
' method's name string, so names, strings and argument order must stay in step.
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
    ''' The attribute selects document/literal with wrapped parameters. The request body is one
    ''' element named after the method in the request namespace, with one child per parameter, and
    ''' the response is read from the same namespace. IsNullable:=true sends Nothing as an element
    ''' marked xsi:nil instead of leaving it out. The return value is read from the
    ''' CreateSoftwareJobContainerReturn element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarejobContainer As CreateSoftwareJobContainerProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateSoftwareJobContainerReturn", IsNullable:=true)> String
        ' Invoke blocks until the reply arrives. It finds this method's SOAP metadata by the name
        ' string, so the string must equal the method name exactly, and the array must follow the
        ' parameter order. A SOAP fault from the server surfaces here as a SoapException;
        ' transport failures surface as a WebException.
        Dim results() As Object = Me.Invoke("CreateSoftwareJobContainer", New Object() {sessionId, softwarejobContainer})
        ' Results holds the deserialized return value first, followed by any out parameters, and
        ' this operation has none. Under Option Strict Off the CType converts at run time, and a
        ' nil return element yields Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns at once. The callback runs when the
    ''' reply completes, and asyncState comes back through the returned IAsyncResult.
    ''' </summary>
    Public Function BeginCreateSoftwareJobContainer(ByVal sessionId As String, ByVal softwarejobContainer As CreateSoftwareJobContainerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwareJobContainer", New Object() {sessionId, softwarejobContainer}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the request started by BeginCreateSoftwareJobContainer if it is still running. Any
    ''' fault or transport error from that request is thrown here rather than in the callback.
    ''' </summary>
    Public Function EndCreateSoftwareJobContainer(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Several such calls may then overlap, but the completed event
    ''' cannot tell them apart and CancelAsync cannot single one out.
    ''' </summary>
    Public Overloads Sub CreateSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwarejobContainer As CreateSoftwareJobContainerProperties)
        Me.CreateSoftwareJobContainerAsync(sessionId, softwarejobContainer, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState tags this call: it comes back in the completed event arguments and is the key
    ''' CancelAsync uses. The base class rejects a non-null userState that a pending call already
    ''' holds, throwing ArgumentException, so each overlapping call needs its own object.
    ''' </summary>
    Public Overloads Sub CreateSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwarejobContainer As CreateSoftwareJobContainerProperties, ByVal userState As Object)
        ' The delegate field is filled on the first event-based call and reused afterwards, so
        ' every call for this operation ends in the same private handler.
        If (Me.CreateSoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.CreateSoftwareJobContainerOperationCompleted = AddressOf Me.OnCreateSoftwareJobContainerOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so in a UI application the
        ' completion delegate runs back on the UI thread. Failures are not thrown here but carried
        ' in the event arguments.
        Me.InvokeAsync("CreateSoftwareJobContainer", New Object() {sessionId, softwarejobContainer}, Me.CreateSoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's InvokeCompletedEventArgs as a plain Object when a request from
    ''' CreateSoftwareJobContainerAsync finishes, and turns it into the typed event.
    ''' </summary>
    Private Sub OnCreateSoftwareJobContainerOperationCompleted(ByVal arg As Object)
        ' CreateSoftwareJobContainerCompletedEvent is the hidden delegate field VB declares for
        ' the CreateSoftwareJobContainerCompleted event. With no subscriber, the result, any error
        ' and the cancel flag are all dropped silently, so a handler must be attached before the
        ' call starts.
        If (Not (Me.CreateSoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array goes to the typed arguments together with Error, Cancelled
            ' and UserState. Subscribers can then check for failure before they use the returned
            ' string.
            RaiseEvent CreateSoftwareJobContainerCompleted(Me, New CreateSoftwareJobContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped document/literal binding as CreateSoftwareJobContainer; here the returned
    ''' string comes from the CreateSoftwarePolicyReturn element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicy As CreateSoftwarePolicyProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateSoftwarePolicyReturn", IsNullable:=true)> String
        ' The name string and the two-element array must match this method's name and parameters,
        ' because the base class uses them to locate the SOAP mapping.
        Dim results() As Object = Me.Invoke("CreateSoftwarePolicy", New Object() {sessionId, softwarePolicy})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form. Pair each call with one EndCreateSoftwarePolicy, which is where any
    ''' failure of the request is raised.
    ''' </summary>
    Public Function BeginCreateSoftwarePolicy(ByVal sessionId As String, ByVal softwarePolicy As CreateSoftwarePolicyProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwarePolicy", New Object() {sessionId, softwarePolicy}, callback, asyncState)
    End Function
    
    Public Function EndCreateSoftwarePolicy(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' With Nothing as userState, overlapping calls are allowed but cannot be told apart in
    ''' CreateSoftwarePolicyCompleted.
    ''' </summary>
    Public Overloads Sub CreateSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicy As CreateSoftwarePolicyProperties)
        Me.CreateSoftwarePolicyAsync(sessionId, softwarePolicy, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same rules as the other event-based calls: a cached completion delegate, and an
    ''' ArgumentException if a non-null userState is still held by a pending call.
    ''' </summary>
    Public Overloads Sub CreateSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicy As CreateSoftwarePolicyProperties, ByVal userState As Object)
        If (Me.CreateSoftwarePolicyOperationCompleted Is Nothing) Then
            Me.CreateSoftwarePolicyOperationCompleted = AddressOf Me.OnCreateSoftwarePolicyOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePolicy", New Object() {sessionId, softwarePolicy}, Me.CreateSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' If nothing is attached to CreateSoftwarePolicyCompleted, the outcome is discarded, including
    ''' any exception from the request.
    ''' </summary>
    Private Sub OnCreateSoftwarePolicyOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePolicyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateSoftwarePolicyCompleted(Me, New CreateSoftwarePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' There is no return element. The caller sees only normal completion, or an exception raised
    ''' from a SOAP fault or a transport error.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroup As SetSoftwarePackageGroupProperties)
        ' The results array is ignored because the operation returns nothing, yet the call still
        ' blocks until the server replies.
        Me.Invoke("SetSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroup})
    End Sub
    
    ''' <summary>
    ''' The IAsyncResult must still reach EndSetSoftwarePackageGroup, since only there does an error
    ''' from this request become visible.
    ''' </summary>
    Public Function BeginSetSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroup As SetSoftwarePackageGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroup}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns nothing but is still required: it waits for completion and rethrows any failure.
    ''' </summary>
    Public Sub EndSetSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroup As SetSoftwarePackageGroupProperties)
        Me.SetSoftwarePackageGroupAsync(sessionId, softwarePackageGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completed event can report only success, error or cancellation, because this operation
    ''' has no result to deliver.
    ''' </summary>
    Public Overloads Sub SetSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroup As SetSoftwarePackageGroupProperties, ByVal userState As Object)
        If (Me.SetSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageGroupOperationCompleted = AddressOf Me.OnSetSoftwarePackageGroupOperationCompleted
        End If
        Me.InvokeAsync("SetSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroup}, Me.SetSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's completion callback to the SetSoftwarePackageGroupCompleted event,
    ''' and does nothing when no handler is attached.
    ''' </summary>
    Private Sub OnSetSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs suffices because nothing is returned. Subscribers must
            ' inspect Error and Cancelled to learn whether the update was applied.
            RaiseEvent SetSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binding identical to the other Set operations; only the operation name and the properties
    ''' type differ, and there is no return element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetCatalogSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal catalogSoftwarePackageGroup As SetCatalogSoftwarePackageGroupProperties)
        ' The blocking call returns normally only when the service answers without a fault.
        Me.Invoke("SetCatalogSoftwarePackageGroup", New Object() {sessionId, catalogSoftwarePackageGroup})
    End Sub
    
    Public Function BeginSetCatalogSoftwarePackageGroup(ByVal sessionId As String, ByVal catalogSoftwarePackageGroup As SetCatalogSoftwarePackageGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetCatalogSoftwarePackageGroup", New Object() {sessionId, catalogSoftwarePackageGroup}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be called once for each BeginSetCatalogSoftwarePackageGroup so that any error from that
    ''' request is observed.
    ''' </summary>
    Public Sub EndSetCatalogSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetCatalogSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal catalogSoftwarePackageGroup As SetCatalogSoftwarePackageGroupProperties)
        Me.SetCatalogSoftwarePackageGroupAsync(sessionId, catalogSoftwarePackageGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each concurrent call needs a distinct non-null userState, or Nothing; reusing a pending one
    ''' throws ArgumentException.
    ''' </summary>
    Public Overloads Sub SetCatalogSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal catalogSoftwarePackageGroup As SetCatalogSoftwarePackageGroupProperties, ByVal userState As Object)
        If (Me.SetCatalogSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.SetCatalogSoftwarePackageGroupOperationCompleted = AddressOf Me.OnSetCatalogSoftwarePackageGroupOperationCompleted
        End If
        Me.InvokeAsync("SetCatalogSoftwarePackageGroup", New Object() {sessionId, catalogSoftwarePackageGroup}, Me.SetCatalogSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' With no subscriber, a failed catalog update leaves no trace, because Error is never
    ''' examined.
    ''' </summary>
    Private Sub OnSetCatalogSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCatalogSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetCatalogSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped document/literal update of a procedure group, with no return element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackageProcedureGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroup As SetSoftwarePackageProcedureGroupProperties)
        ' The string must keep matching the method name, because Invoke uses it to find this
        ' method's SOAP attributes.
        Me.Invoke("SetSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroup})
    End Sub
    
    Public Function BeginSetSoftwarePackageProcedureGroup(ByVal sessionId As String, ByVal softwarePackageProcedureGroup As SetSoftwarePackageProcedureGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroup}, callback, asyncState)
    End Function
    
    Public Sub EndSetSoftwarePackageProcedureGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroup As SetSoftwarePackageProcedureGroupProperties)
        Me.SetSoftwarePackageProcedureGroupAsync(sessionId, softwarePackageProcedureGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field for this operation is created once, then reused by every later call
    ''' through this overload.
    ''' </summary>
    Public Overloads Sub SetSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroup As SetSoftwarePackageProcedureGroupProperties, ByVal userState As Object)
        If (Me.SetSoftwarePackageProcedureGroupOperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageProcedureGroupOperationCompleted = AddressOf Me.OnSetSoftwarePackageProcedureGroupOperationCompleted
        End If
        Me.InvokeAsync("SetSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroup}, Me.SetSoftwarePackageProcedureGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetSoftwarePackageProcedureGroupCompleted only when a handler exists, passing along
    ''' the error, cancel flag and caller's userState.
    ''' </summary>
    Private Sub OnSetSoftwarePackageProcedureGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePackageProcedureGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetSoftwarePackageProcedureGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Update operation for a job container, built the same way as the other Set operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainer As SetSoftwareJobContainerProperties)
        ' Any SOAP fault becomes an exception here; a normal return means the service accepted the
        ' request.
        Me.Invoke("SetSoftwareJobContainer", New Object() {sessionId, softwareJobContainer})
    End Sub
    
    Public Function BeginSetSoftwareJobContainer(ByVal sessionId As String, ByVal softwareJobContainer As SetSoftwareJobContainerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwareJobContainer", New Object() {sessionId, softwareJobContainer}, callback, asyncState)
    End Function
    
    Public Sub EndSetSoftwareJobContainer(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainer As SetSoftwareJobContainerProperties)
        Me.SetSoftwareJobContainerAsync(sessionId, softwareJobContainer, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same userState and delegate-caching rules as the other event-based entry points.
    ''' </summary>
    Public Overloads Sub SetSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainer As SetSoftwareJobContainerProperties, ByVal userState As Object)
        If (Me.SetSoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.SetSoftwareJobContainerOperationCompleted = AddressOf Me.OnSetSoftwareJobContainerOperationCompleted
        End If
        Me.InvokeAsync("SetSoftwareJobContainer", New Object() {sessionId, softwareJobContainer}, Me.SetSoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards completion to SetSoftwareJobContainerCompleted; the outcome is dropped when no
    ''' handler is attached.
    ''' </summary>
    Private Sub OnSetSoftwareJobContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetSoftwareJobContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Policy update with no return element, sent as a wrapped literal body in the same namespace
    ''' as every other operation here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicy As SetSoftwarePolicyProperties)
        ' The array order must match the parameter order, because the serializer writes each value
        ' under the element for that position.
        Me.Invoke("SetSoftwarePolicy", New Object() {sessionId, softwarePolicy})
    End Sub
    
    Public Function BeginSetSoftwarePolicy(ByVal sessionId As String, ByVal softwarePolicy As SetSoftwarePolicyProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwarePolicy", New Object() {sessionId, softwarePolicy}, callback, asyncState)
    End Function
    
    Public Sub EndSetSoftwarePolicy(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicy As SetSoftwarePolicyProperties)
        Me.SetSoftwarePolicyAsync(sessionId, softwarePolicy, Nothing)
    End Sub
    
    ''' <summary>
    ''' A pending non-null userState cannot be reused until its request completes or is cancelled.
    ''' </summary>
    Public Overloads Sub SetSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicy As SetSoftwarePolicyProperties, ByVal userState As Object)
        If (Me.SetSoftwarePolicyOperationCompleted Is Nothing) Then
            Me.SetSoftwarePolicyOperationCompleted = AddressOf Me.OnSetSoftwarePolicyOperationCompleted
        End If
        Me.InvokeAsync("SetSoftwarePolicy", New Object() {sessionId, softwarePolicy}, Me.SetSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards completion to SetSoftwarePolicyCompleted, with Error set when the request failed.
    ''' </summary>
    Private Sub OnSetSoftwarePolicyOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePolicyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetSoftwarePolicyCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Read operation taking an id and a properties-required object, each sent as its own wrapped
    ''' child; by IsNullable:=true, Nothing is sent as nil rather than omitted. The reply is read
    ''' from GetSoftwarePackageGroupReturn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageGroupReturn", IsNullable:=true)> SoftwarePackageGroupProperties
        ' Three arguments now. Their array order must match the declared parameters, or values
        ' land under the wrong element names or fail serialization on a type mismatch.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired})
        ' A nil return element comes back as Nothing, so callers should test the result before
        ' reading its properties.
        Return CType(results(0),SoftwarePackageGroupProperties)
    End Function
    
    ''' <summary>
    ''' The three request arguments are packed in the same order as in the blocking call; asyncState
    ''' travels with the IAsyncResult.
    ''' </summary>
    Public Function BeginGetSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the request completes, rethrows any failure, and converts the first result to
    ''' SoftwarePackageGroupProperties.
    ''' </summary>
    Public Function EndGetSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageGroupProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageGroupProperties)
    End Function
    
    Public Overloads Sub GetSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired)
        Me.GetSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' The request arguments are packed exactly as in the blocking call, and the typed result
    ''' reaches subscribers through GetSoftwarePackageGroupCompleted.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal userState As Object)
        If (Me.GetSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageGroupOperationCompleted = AddressOf Me.OnGetSoftwarePackageGroupOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, Me.GetSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class callback to GetSoftwarePackageGroupCompleted; without a subscriber
    ''' the fetched properties are discarded.
    ''' </summary>
    Private Sub OnGetSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands over the whole Results array so that the typed arguments can expose the
            ' returned properties next to Error and Cancelled.
            RaiseEvent GetSoftwarePackageGroupCompleted(Me, New GetSoftwarePackageGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Read operation for a procedure group, shaped like GetSoftwarePackageGroup; the reply is read
    ''' from GetSoftwarePackageProcedureGroupReturn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageProcedureGroupReturn", IsNullable:=true)> SoftwarePackageProcedureGroupProperties
        ' The name string locates this method's SOAP mapping; the id and the properties-required
        ' object follow sessionId in parameter order.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureGroupPropertiesRequired})
        Return CType(results(0),SoftwarePackageProcedureGroupProperties)
    End Function
    
    Public Function BeginGetSoftwarePackageProcedureGroup(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure from the matching Begin call, then casts the first result, which is
    ''' Nothing when the reply element was nil.
    ''' </summary>
    Public Function EndGetSoftwarePackageProcedureGroup(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureGroupProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureGroupProperties)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as userState, allowing overlapping calls that cannot be told
    ''' apart on completion.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired)
        Me.GetSoftwarePackageProcedureGroupAsync(sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureGroupPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is cached on the first call and points at
    ''' OnGetSoftwarePackageProcedureGroupOperationCompleted for all later calls.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, ByVal userState As Object)
        If (Me.GetSoftwarePackageProcedureGroupOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupOperationCompleted
        End If
        ' Errors are not thrown here; the base class delivers them later through the cached
        ' completion delegate, on the caller's synchronization context.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureGroupPropertiesRequired}, Me.GetSoftwarePackageProcedureGroupOperationCompleted, userState)
    End Sub
    
End Class
