' Client-side proxy methods that send SOAP requests to a remote web service to create and update
' software package procedures, create and reorder procedure dependencies and software items,
' create software jobs and read a volume file. Each remote operation is offered through up to four
' routes: a blocking method that calls Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and Async overloads that call InvokeAsync and report back through a Completed event.
' All routes for one operation pass the same operation name string and the same argument order,
' because the base class finds the blocking method by that name and reads its serialization
' attributes from it. Each operation's Async overloads share one completion delegate, stored in a
' field of this class and created on first use, and its handler raises the event only when a
' handler is attached.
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
    ''' Event-based start for CreateAddedProcedureWithNewFiles. The six arguments are packed in a
    ''' fixed order that serialization maps back to parameters by position. userState travels
    ''' unchanged to the Completed event, so a caller can tell overlapping calls apart or cancel one
    ''' through the inherited CancelAsync.
    ''' </summary>
    Public Overloads Sub CreateAddedProcedureWithNewFilesAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal basedOnProcedureId As String, ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties, ByVal sourcePath As String, ByVal sourceOnManager As Boolean, ByVal userState As Object)
        ' The delegate is built on the first call and reused by every later one, so all
        ' overlapping calls of this operation share one handler and are told apart only by
        ' userState.
        If (Me.CreateAddedProcedureWithNewFilesOperationCompleted Is Nothing) Then
            Me.CreateAddedProcedureWithNewFilesOperationCompleted = AddressOf Me.OnCreateAddedProcedureWithNewFilesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or a failure arrives, the delegate runs
        ' through the synchronization context captured at this call, so with a UI context the
        ' handler runs on the UI thread.
        Me.InvokeAsync("CreateAddedProcedureWithNewFiles", New Object() {sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager}, Me.CreateAddedProcedureWithNewFilesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The delegate type takes Object, so the base class's InvokeCompletedEventArgs arrives untyped
    ''' and is cast back below.
    ''' </summary>
    Private Sub OnCreateAddedProcedureWithNewFilesOperationCompleted(ByVal arg As Object)
        ' CreateAddedProcedureWithNewFilesCompletedEvent is the hidden backing field Visual Basic
        ' creates for the event. Testing it for Nothing skips building event arguments when no
        ' handler is attached, and in that case the result and any error are dropped without
        ' notice.
        If (Not (Me.CreateAddedProcedureWithNewFilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes to the typed event arguments class, which reads reply
            ' values from it. Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent CreateAddedProcedureWithNewFilesCompleted(Me, New CreateAddedProcedureWithNewFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateAddedProcedureWithNewFiles2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal basedOnProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties2, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String, ByVal sourceOnManager As Boolean) As <System.Xml.Serialization.XmlElementAttribute("procedureId", IsNullable:=true)> String
        ' The same request and reply as CreateAddedProcedureWithNewFiles, with the version 2
        ' properties.
        Dim results() As Object = Me.Invoke("CreateAddedProcedureWithNewFiles2", New Object() {sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager})
        ' Invoke returns the reply's out values in order, with slot 0 being the procedureId
        ' element named on the return type; a nil element becomes Nothing here. A SOAP fault is
        ' thrown from Invoke as a SoapException, so this line is never reached on failure.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. callback runs when the call finishes, and
    ''' asyncState comes back on the IAsyncResult. The id is only available through
    ''' EndCreateAddedProcedureWithNewFiles2, which must receive the IAsyncResult returned here.
    ''' </summary>
    Public Function BeginCreateAddedProcedureWithNewFiles2(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal basedOnProcedureId As String, ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties2, ByVal sourcePath As String, ByVal sourceOnManager As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateAddedProcedureWithNewFiles2", New Object() {sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits if the call is still running and rethrows any transport error or SOAP fault,
    ''' so a failed Begin call is only reported here.
    ''' </summary>
    Public Function EndCreateAddedProcedureWithNewFiles2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot layout as the blocking call: slot 0 holds the procedure id, or Nothing for a
        ' nil reply element.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as user state, so this call cannot later be singled
    ''' out by userState.
    ''' </summary>
    Public Overloads Sub CreateAddedProcedureWithNewFiles2Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal basedOnProcedureId As String, ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties2, ByVal sourcePath As String, ByVal sourceOnManager As Boolean)
        Me.CreateAddedProcedureWithNewFiles2Async(sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager, Nothing)
    End Sub
    
    Public Overloads Sub CreateAddedProcedureWithNewFiles2Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal basedOnProcedureId As String, ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties2, ByVal sourcePath As String, ByVal sourceOnManager As Boolean, ByVal userState As Object)
        ' Same lazy creation as for the other operations: one delegate per operation, shared by
        ' all its calls.
        If (Me.CreateAddedProcedureWithNewFiles2OperationCompleted Is Nothing) Then
            Me.CreateAddedProcedureWithNewFiles2OperationCompleted = AddressOf Me.OnCreateAddedProcedureWithNewFiles2OperationCompleted
        End If
        ' The operation name string must match the blocking method's name exactly, because
        ' InvokeAsync uses it to find that method's SOAP and XML attributes.
        Me.InvokeAsync("CreateAddedProcedureWithNewFiles2", New Object() {sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager}, Me.CreateAddedProcedureWithNewFiles2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateAddedProcedureWithNewFiles2OperationCompleted(ByVal arg As Object)
        ' Without an attached handler the completion is ignored, including any error.
        If (Not (Me.CreateAddedProcedureWithNewFiles2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on so the event arguments can expose the returned procedure id.
            RaiseEvent CreateAddedProcedureWithNewFiles2Completed(Me, New CreateAddedProcedureWithNewFiles2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped style: the three arguments become child elements of a
    ''' SetSoftwarePackageProcedure4 element in the request namespace. IsNullable:=true on each
    ''' parameter sends a Nothing argument as an xsi:nil element instead of leaving it out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackageProcedure4(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal procedureUuid As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties4)
        ' No reply values are read, but Invoke still blocks until the response arrives, so a SOAP
        ' fault surfaces here as an exception.
        Me.Invoke("SetSoftwarePackageProcedure4", New Object() {sessionId, procedureUuid, setProcedureProperties})
    End Sub
    
    ''' <summary>
    ''' Nothing is returned by this operation, yet EndSetSoftwarePackageProcedure4 must still be
    ''' called to learn whether the request failed.
    ''' </summary>
    Public Function BeginSetSoftwarePackageProcedure4(ByVal sessionId As String, ByVal procedureUuid As String, ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties4, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwarePackageProcedure4", New Object() {sessionId, procedureUuid, setProcedureProperties}, callback, asyncState)
    End Function
    
    Public Sub EndSetSoftwarePackageProcedure4(ByVal asyncResult As System.IAsyncResult)
        ' The discarded result array would be empty of values. The call matters only because it
        ' rethrows errors.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal procedureUuid As String, ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties4)
        ' Passes Nothing as user state.
        Me.SetSoftwarePackageProcedure4Async(sessionId, procedureUuid, setProcedureProperties, Nothing)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal procedureUuid As String, ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties4, ByVal userState As Object)
        ' Lazily creates this operation's completion delegate, shared by all its Async calls.
        If (Me.SetSoftwarePackageProcedure4OperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageProcedure4OperationCompleted = AddressOf Me.OnSetSoftwarePackageProcedure4OperationCompleted
        End If
        ' The argument order must match the blocking method's parameters, because the serializer
        ' maps array positions to them.
        Me.InvokeAsync("SetSoftwarePackageProcedure4", New Object() {sessionId, procedureUuid, setProcedureProperties}, Me.SetSoftwarePackageProcedure4OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePackageProcedure4OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePackageProcedure4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There is no result array for this operation, so plain AsyncCompletedEventArgs
            ' carries only error, cancellation and user state. Handlers must check Error to learn
            ' whether the update failed.
            RaiseEvent SetSoftwarePackageProcedure4Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped shape as SetSoftwarePackageProcedure4 but a separate operation name. The
    ''' declared properties type decides which class the serializer writes into the
    ''' setProcedureProperties element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackageProcedure5(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal procedureUuid As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties5)
        ' Blocks until the reply arrives; a fault is thrown here and nothing is returned.
        Me.Invoke("SetSoftwarePackageProcedure5", New Object() {sessionId, procedureUuid, setProcedureProperties})
    End Sub
    
    Public Function BeginSetSoftwarePackageProcedure5(ByVal sessionId As String, ByVal procedureUuid As String, ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties5, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin route reuses the blocking method's attributes through the shared operation
        ' name.
        Return Me.BeginInvoke("SetSoftwarePackageProcedure5", New Object() {sessionId, procedureUuid, setProcedureProperties}, callback, asyncState)
    End Function
    
    Public Sub EndSetSoftwarePackageProcedure5(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the call started by BeginSetSoftwarePackageProcedure5.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageProcedure5Async(ByVal sessionId As String, ByVal procedureUuid As String, ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties5)
        ' Passes Nothing as user state.
        Me.SetSoftwarePackageProcedure5Async(sessionId, procedureUuid, setProcedureProperties, Nothing)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageProcedure5Async(ByVal sessionId As String, ByVal procedureUuid As String, ByVal setProcedureProperties As SetSoftwarePackageProcedureProperties5, ByVal userState As Object)
        ' Delegate created once and reused.
        If (Me.SetSoftwarePackageProcedure5OperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageProcedure5OperationCompleted = AddressOf Me.OnSetSoftwarePackageProcedure5OperationCompleted
        End If
        ' userState is handed to InvokeAsync and returned on the completion event.
        Me.InvokeAsync("SetSoftwarePackageProcedure5", New Object() {sessionId, procedureUuid, setProcedureProperties}, Me.SetSoftwarePackageProcedure5OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePackageProcedure5OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePackageProcedure5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and user state reach the handler, because this operation
            ' has no reply values.
            RaiseEvent SetSoftwarePackageProcedure5Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' dependentProcedures is written as an array element named after the parameter, holding one
    ''' stringElements child per id. Because the array is nullable, Nothing sends a nil array
    ''' element, while an empty array sends the wrapper with no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CreateSoftwarePackageProcedureDependency2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal procedureUuid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal dependentProcedures() As String)
        ' Ids are sent in the order given; nothing here removes duplicates or checks them.
        Me.Invoke("CreateSoftwarePackageProcedureDependency2", New Object() {sessionId, procedureUuid, dependentProcedures})
    End Sub
    
    Public Function BeginCreateSoftwarePackageProcedureDependency2(ByVal sessionId As String, ByVal procedureUuid As String, ByVal dependentProcedures() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values, in the same order, as the blocking call.
        Return Me.BeginInvoke("CreateSoftwarePackageProcedureDependency2", New Object() {sessionId, procedureUuid, dependentProcedures}, callback, asyncState)
    End Function
    
    Public Sub EndCreateSoftwarePackageProcedureDependency2(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the matching Begin call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CreateSoftwarePackageProcedureDependency2Async(ByVal sessionId As String, ByVal procedureUuid As String, ByVal dependentProcedures() As String)
        ' Passes Nothing as user state.
        Me.CreateSoftwarePackageProcedureDependency2Async(sessionId, procedureUuid, dependentProcedures, Nothing)
    End Sub
    
    Public Overloads Sub CreateSoftwarePackageProcedureDependency2Async(ByVal sessionId As String, ByVal procedureUuid As String, ByVal dependentProcedures() As String, ByVal userState As Object)
        ' Delegate created once per proxy and reused.
        If (Me.CreateSoftwarePackageProcedureDependency2OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedureDependency2OperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedureDependency2OperationCompleted
        End If
        ' The completion delegate reports through
        ' CreateSoftwarePackageProcedureDependency2Completed.
        Me.InvokeAsync("CreateSoftwarePackageProcedureDependency2", New Object() {sessionId, procedureUuid, dependentProcedures}, Me.CreateSoftwarePackageProcedureDependency2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePackageProcedureDependency2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageProcedureDependency2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and user state are reported, because the operation returns
            ' nothing.
            RaiseEvent CreateSoftwarePackageProcedureDependency2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two parallel arrays: procedureDependencies as stringElements items and repositionOrder
    ''' as integer elements items. For example, {"d1","d2"} with {2,1} goes out as two
    ''' stringElements followed by two elements children in that order. Nothing here checks that the
    ''' lengths match or how the entries pair up.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RepositionSoftwarePackageProcedureDependencies(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal procedureDependencies() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("elements", IsNullable:=false)> ByVal repositionOrder() As Integer)
        ' A fault from the service is thrown here; otherwise the call returns nothing.
        Me.Invoke("RepositionSoftwarePackageProcedureDependencies", New Object() {sessionId, procedureDependencies, repositionOrder})
    End Sub
    
    Public Function BeginRepositionSoftwarePackageProcedureDependencies(ByVal sessionId As String, ByVal procedureDependencies() As String, ByVal repositionOrder() As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Arguments are packed exactly as in the blocking call.
        Return Me.BeginInvoke("RepositionSoftwarePackageProcedureDependencies", New Object() {sessionId, procedureDependencies, repositionOrder}, callback, asyncState)
    End Function
    
    Public Sub EndRepositionSoftwarePackageProcedureDependencies(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any error from the call started by the matching Begin method.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub RepositionSoftwarePackageProcedureDependenciesAsync(ByVal sessionId As String, ByVal procedureDependencies() As String, ByVal repositionOrder() As Integer)
        ' Passes Nothing as user state.
        Me.RepositionSoftwarePackageProcedureDependenciesAsync(sessionId, procedureDependencies, repositionOrder, Nothing)
    End Sub
    
    Public Overloads Sub RepositionSoftwarePackageProcedureDependenciesAsync(ByVal sessionId As String, ByVal procedureDependencies() As String, ByVal repositionOrder() As Integer, ByVal userState As Object)
        ' Delegate created once and reused.
        If (Me.RepositionSoftwarePackageProcedureDependenciesOperationCompleted Is Nothing) Then
            Me.RepositionSoftwarePackageProcedureDependenciesOperationCompleted = AddressOf Me.OnRepositionSoftwarePackageProcedureDependenciesOperationCompleted
        End If
        ' Returns immediately, and the outcome arrives through
        ' RepositionSoftwarePackageProcedureDependenciesCompleted.
        Me.InvokeAsync("RepositionSoftwarePackageProcedureDependencies", New Object() {sessionId, procedureDependencies, repositionOrder}, Me.RepositionSoftwarePackageProcedureDependenciesOperationCompleted, userState)
    End Sub
    
    Private Sub OnRepositionSoftwarePackageProcedureDependenciesOperationCompleted(ByVal arg As Object)
        If (Not (Me.RepositionSoftwarePackageProcedureDependenciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must inspect Error to learn whether the reorder failed.
            RaiseEvent RepositionSoftwarePackageProcedureDependenciesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' parentType is an enum, a value type, so it has no IsNullable setting and is always sent,
    ''' under its enum member's XML name. items and repositionOrder are serialized like the two
    ''' arrays of the dependency reorder call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RepositionSoftwareItems(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentUuid As String, ByVal parentType As RepositionItemsParentType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal items() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("elements", IsNullable:=false)> ByVal repositionOrder() As Integer)
        ' Array positions map to parameters in declaration order, so swapping items and
        ' repositionOrder here would break serialization.
        Me.Invoke("RepositionSoftwareItems", New Object() {sessionId, parentUuid, parentType, items, repositionOrder})
    End Sub
    
    Public Function BeginRepositionSoftwareItems(ByVal sessionId As String, ByVal parentUuid As String, ByVal parentType As RepositionItemsParentType, ByVal items() As String, ByVal repositionOrder() As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five values, in the same order, as the blocking call.
        Return Me.BeginInvoke("RepositionSoftwareItems", New Object() {sessionId, parentUuid, parentType, items, repositionOrder}, callback, asyncState)
    End Function
    
    Public Sub EndRepositionSoftwareItems(ByVal asyncResult As System.IAsyncResult)
        ' Surfaces any failure of the call started by BeginRepositionSoftwareItems.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub RepositionSoftwareItemsAsync(ByVal sessionId As String, ByVal parentUuid As String, ByVal parentType As RepositionItemsParentType, ByVal items() As String, ByVal repositionOrder() As Integer)
        ' Passes Nothing as user state.
        Me.RepositionSoftwareItemsAsync(sessionId, parentUuid, parentType, items, repositionOrder, Nothing)
    End Sub
    
    Public Overloads Sub RepositionSoftwareItemsAsync(ByVal sessionId As String, ByVal parentUuid As String, ByVal parentType As RepositionItemsParentType, ByVal items() As String, ByVal repositionOrder() As Integer, ByVal userState As Object)
        ' Delegate created on first use and shared by later calls.
        If (Me.RepositionSoftwareItemsOperationCompleted Is Nothing) Then
            Me.RepositionSoftwareItemsOperationCompleted = AddressOf Me.OnRepositionSoftwareItemsOperationCompleted
        End If
        ' parentType is boxed into the argument array and serialized like the other values.
        Me.InvokeAsync("RepositionSoftwareItems", New Object() {sessionId, parentUuid, parentType, items, repositionOrder}, Me.RepositionSoftwareItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OnRepositionSoftwareItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.RepositionSoftwareItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No reply values exist, so the handler gets only error, cancellation and user state.
            RaiseEvent RepositionSoftwareItemsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' jobPropertiesArray items are properties elements with IsNullable:=false, so a Nothing entry
    ''' inside the array is left out rather than sent as nil. The two Boolean flags are always sent.
    ''' jobIds is ByRef, so the wrapped reply carries it as a second out element after
    ''' jobContainerId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal jobContainerProperties As JobContainerProperties, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("properties", IsNullable:=false)> ByVal jobPropertiesArray() As JobProperties, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroups() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerIds() As String, ByVal sealAndEvaluateJobContainer As Boolean, ByVal activateJobContainer As Boolean, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByRef jobIds() As String) As <System.Xml.Serialization.XmlElementAttribute("jobContainerId", IsNullable:=true)> String
        ' Only seven values are sent. jobIds is left out of the request because it is output only,
        ' and whatever the caller stored in it is overwritten below.
        Dim results() As Object = Me.Invoke("CreateSoftwareJob", New Object() {sessionId, jobContainerProperties, jobPropertiesArray, unitGroups, computerIds, sealAndEvaluateJobContainer, activateJobContainer})
        ' Out values follow the return value in the result array: slot 0 is jobContainerId and
        ' slot 1 is jobIds. For example, a reply with container C1 and jobs J1 and J2 returns C1
        ' and sets jobIds to {J1, J2}. A nil slot casts to Nothing.
        jobIds = CType(results(1),String())
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The Begin form has no jobIds parameter; the ids are delivered later by EndCreateSoftwareJob.
    ''' </summary>
    Public Function BeginCreateSoftwareJob(ByVal sessionId As String, ByVal jobContainerProperties As JobContainerProperties, ByVal jobPropertiesArray() As JobProperties, ByVal unitGroups() As String, ByVal computerIds() As String, ByVal sealAndEvaluateJobContainer As Boolean, ByVal activateJobContainer As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwareJob", New Object() {sessionId, jobContainerProperties, jobPropertiesArray, unitGroups, computerIds, sealAndEvaluateJobContainer, activateJobContainer}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads both reply slots as the blocking method does. jobIds is set only after EndInvoke
    ''' succeeds, so on a fault it keeps the caller's old value.
    ''' </summary>
    Public Function EndCreateSoftwareJob(ByVal asyncResult As System.IAsyncResult, ByRef jobIds() As String) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        jobIds = CType(results(1),String())
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSoftwareJobAsync(ByVal sessionId As String, ByVal jobContainerProperties As JobContainerProperties, ByVal jobPropertiesArray() As JobProperties, ByVal unitGroups() As String, ByVal computerIds() As String, ByVal sealAndEvaluateJobContainer As Boolean, ByVal activateJobContainer As Boolean)
        ' Passes Nothing as user state.
        Me.CreateSoftwareJobAsync(sessionId, jobContainerProperties, jobPropertiesArray, unitGroups, computerIds, sealAndEvaluateJobContainer, activateJobContainer, Nothing)
    End Sub
    
    Public Overloads Sub CreateSoftwareJobAsync(ByVal sessionId As String, ByVal jobContainerProperties As JobContainerProperties, ByVal jobPropertiesArray() As JobProperties, ByVal unitGroups() As String, ByVal computerIds() As String, ByVal sealAndEvaluateJobContainer As Boolean, ByVal activateJobContainer As Boolean, ByVal userState As Object)
        ' Delegate created once and reused for every CreateSoftwareJobAsync call.
        If (Me.CreateSoftwareJobOperationCompleted Is Nothing) Then
            Me.CreateSoftwareJobOperationCompleted = AddressOf Me.OnCreateSoftwareJobOperationCompleted
        End If
        ' The argument array is the same seven values as the blocking call, with no slot for
        ' jobIds.
        Me.InvokeAsync("CreateSoftwareJob", New Object() {sessionId, jobContainerProperties, jobPropertiesArray, unitGroups, computerIds, sealAndEvaluateJobContainer, activateJobContainer}, Me.CreateSoftwareJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwareJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole result array is passed so the typed event arguments can expose both the
            ' container id and the job ids.
            RaiseEvent CreateSoftwareJobCompleted(Me, New CreateSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply element fileContents is typed as a string, so the file reaches the caller as text
    ''' rather than bytes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReadVolumeFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal volumeSubPath As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal volumeFileName As String) As <System.Xml.Serialization.XmlElementAttribute("fileContents", IsNullable:=true)> String
        ' The path and file name are sent as separate strings exactly as given; nothing here
        ' joins, normalizes or checks them.
        Dim results() As Object = Me.Invoke("ReadVolumeFile", New Object() {sessionId, softwarePackageVolumeId, volumeSubPath, volumeFileName})
        ' A nil fileContents element yields Nothing, so callers must handle Nothing as well as
        ' text.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginReadVolumeFile(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal volumeSubPath As String, ByVal volumeFileName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values, in the same order, as the blocking call.
        Return Me.BeginInvoke("ReadVolumeFile", New Object() {sessionId, softwarePackageVolumeId, volumeSubPath, volumeFileName}, callback, asyncState)
    End Function
    
    Public Function EndReadVolumeFile(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows any fault; otherwise slot 0 holds the file contents.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ReadVolumeFileAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal volumeSubPath As String, ByVal volumeFileName As String)
        ' Forwards to the overload that takes userState, passing Nothing.
        Me.ReadVolumeFileAsync(sessionId, softwarePackageVolumeId, volumeSubPath, volumeFileName, Nothing)
    End Sub
    
End Class
