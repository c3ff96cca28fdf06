' Client proxy methods that send SOAP requests about software package procedures and software jobs
' in software policies, all through the SoapHttpClientProtocol base class. An operation is exposed
' in up to three calling styles: a blocking call through Invoke, a Begin/End pair over
' IAsyncResult, and an event-based pair of Async overloads. Each style packs the arguments into an
' object array, in parameter order, under the operation's name. When the operation returns a
' value, it is the first element of the results array. The event-based style caches one completion
' delegate per operation, and that delegate raises the matching Completed event only when a
' handler is attached. Each Begin call needs its End call, with the same IAsyncResult, to collect
' the result or the error.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Blocks until the call started by the matching Begin method finishes. EndInvoke rethrows any
    ''' SOAP fault or transport error here. The first element of the results array is then cast to
    ''' String, so Nothing passes through, while any other type throws InvalidCastException.
    ''' </summary>
    Public Function EndCreateActivateSoftwareJobInSoftwarePolicy3( _
                ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload that takes userState, passing Nothing. The completed event then
    ''' carries no state that could tell this call apart from other calls of the same operation.
    ''' </summary>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicy3Async( _
                ByVal sessionId As String, _
                ByVal softwarePackageProcedureId As String, _
                ByVal softwarePackageInstallProcedureId As String, _
                ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, _
                ByVal softwarePolicyId As String)
        Me.CreateActivateSoftwareJobInSoftwarePolicy3Async(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start. It returns at once, and the outcome arrives later through the
    ''' CreateActivateSoftwareJobInSoftwarePolicy3Completed event together with the userState given
    ''' here.
    ''' </summary>
    Public Overloads Sub CreateActivateSoftwareJobInSoftwarePolicy3Async( _
                ByVal sessionId As String, _
                ByVal softwarePackageProcedureId As String, _
                ByVal softwarePackageInstallProcedureId As String, _
                ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, _
                ByVal softwarePolicyId As String, _
                ByVal userState As Object)
        ' The completion delegate is created on first use and kept in the field, so later calls
        ' reuse the same delegate. Nothing here ever resets the field.
        If (Me.CreateActivateSoftwareJobInSoftwarePolicy3OperationCompleted Is Nothing) Then
            Me.CreateActivateSoftwareJobInSoftwarePolicy3OperationCompleted = AddressOf Me.OnCreateActivateSoftwareJobInSoftwarePolicy3OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion delegate
        ' runs on that context, for example the UI thread of a forms application. The base class
        ' rejects a userState that is already in use by a pending call.
        Me.InvokeAsync("CreateActivateSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId}, Me.CreateActivateSoftwareJobInSoftwarePolicy3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's InvokeCompletedEventArgs as a plain Object and turns it into the
    ''' operation's typed completed event.
    ''' </summary>
    Private Sub OnCreateActivateSoftwareJobInSoftwarePolicy3OperationCompleted(ByVal arg As Object)
        ' With no subscriber, building the event arguments is skipped, and the result, error and
        ' cancellation flag of the finished call are simply dropped.
        If (Not (Me.CreateActivateSoftwareJobInSoftwarePolicy3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged, next to the raw Results array
            ' whose first element is the returned String.
            RaiseEvent CreateActivateSoftwareJobInSoftwarePolicy3Completed(Me, New CreateActivateSoftwareJobInSoftwarePolicy3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The empty SOAPAction with literal, wrapped document style means the request is a single
    ''' element named after the method, and the reply must arrive in the named response element. XML
    ''' names are case-sensitive, so the lower-case return element name here must match the service
    ''' exactly. IsNullable on each parameter sends Nothing as a nil element rather than leaving the
    ''' element out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateConfigureSoftwareJobInSoftwarePolicyResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateConfigureSoftwareJobInSoftwarePolicy3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageInstallProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("createConfigureSoftwareJobInSoftwarePolicy", IsNullable:=true)> String
        ' Invoke looks up the attributed method by this exact name, so the string and the method
        ' name must stay equal. The array order must follow the parameter order, so ids A and B
        ' with policy P go out as {session, A, B, properties, P}.
        Dim results() As Object = Me.Invoke("CreateConfigureSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking. The callback fires when the reply is in, asyncState
    ''' travels on the returned IAsyncResult, and the result can only be read by passing that
    ''' IAsyncResult to EndCreateConfigureSoftwareJobInSoftwarePolicy3.
    ''' </summary>
    Public Function BeginCreateConfigureSoftwareJobInSoftwarePolicy3( _
                ByVal sessionId As String, _
                ByVal softwarePackageProcedureId As String, _
                ByVal softwarePackageInstallProcedureId As String, _
                ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, _
                ByVal softwarePolicyId As String, _
                ByVal callback As System.AsyncCallback, _
                ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateConfigureSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits if the call is still running and throws the call's error if it failed.
    ''' Otherwise the first element of the results array is the returned String.
    ''' </summary>
    Public Function EndCreateConfigureSoftwareJobInSoftwarePolicy3( _
                ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shortcut that passes Nothing as userState to the full overload below.
    ''' </summary>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicy3Async( _
                ByVal sessionId As String, _
                ByVal softwarePackageProcedureId As String, _
                ByVal softwarePackageInstallProcedureId As String, _
                ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, _
                ByVal softwarePolicyId As String)
        Me.CreateConfigureSoftwareJobInSoftwarePolicy3Async(sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking. Any result or error is reported only through the
    ''' CreateConfigureSoftwareJobInSoftwarePolicy3Completed event, never thrown to this caller.
    ''' </summary>
    Public Overloads Sub CreateConfigureSoftwareJobInSoftwarePolicy3Async( _
                ByVal sessionId As String, _
                ByVal softwarePackageProcedureId As String, _
                ByVal softwarePackageInstallProcedureId As String, _
                ByVal softwareJobOrderPolicyProperties3 As CreateSoftwareJobOrderPolicyProperties3, _
                ByVal softwarePolicyId As String, _
                ByVal userState As Object)
        ' Lazily binds and caches the delegate that InvokeAsync calls back, so each later call
        ' reuses it.
        If (Me.CreateConfigureSoftwareJobInSoftwarePolicy3OperationCompleted Is Nothing) Then
            Me.CreateConfigureSoftwareJobInSoftwarePolicy3OperationCompleted = AddressOf Me.OnCreateConfigureSoftwareJobInSoftwarePolicy3OperationCompleted
        End If
        Me.InvokeAsync("CreateConfigureSoftwareJobInSoftwarePolicy3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageInstallProcedureId, softwareJobOrderPolicyProperties3, softwarePolicyId}, Me.CreateConfigureSoftwareJobInSoftwarePolicy3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync. It converts the untyped argument into typed
    ''' event arguments.
    ''' </summary>
    Private Sub OnCreateConfigureSoftwareJobInSoftwarePolicy3OperationCompleted(ByVal arg As Object)
        ' The check against the event's backing field avoids the cast and the allocation when
        ' nobody listens.
        If (Not (Me.CreateConfigureSoftwareJobInSoftwarePolicy3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateConfigureSoftwareJobInSoftwarePolicy3Completed(Me, New CreateConfigureSoftwareJobInSoftwarePolicy3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Creates a software package procedure from a properties object. The service's reply is read
    ''' from the element named createSoftwarePackageProcedureReturn and handed back as a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwarePackageProcedureResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageProcedure2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2) As <System.Xml.Serialization.XmlElementAttribute("createSoftwarePackageProcedureReturn", IsNullable:=true)> String
        ' Two-element argument array: the session id first, then the properties object, which is
        ' serialized as XML by its own type.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureProperties})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of CreateSoftwarePackageProcedure2. It must be paired with
    ''' EndCreateSoftwarePackageProcedure2 using the returned IAsyncResult.
    ''' </summary>
    Public Function BeginCreateSoftwarePackageProcedure2( _
                ByVal sessionId As String, _
                ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2, _
                ByVal callback As System.AsyncCallback, _
                ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the call. Otherwise it casts the first element of the results array
    ''' to String.
    ''' </summary>
    Public Function EndCreateSoftwarePackageProcedure2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CreateSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2)
        Me.CreateSoftwarePackageProcedure2Async(sessionId, softwarePackageProcedureProperties, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call on the event-based pattern. Its outcome is raised later as
    ''' CreateSoftwarePackageProcedure2Completed.
    ''' </summary>
    Public Overloads Sub CreateSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2, ByVal userState As Object)
        If (Me.CreateSoftwarePackageProcedure2OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedure2OperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedure2OperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureProperties}, Me.CreateSoftwarePackageProcedure2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class callback to the typed CreateSoftwarePackageProcedure2Completed event,
    ''' and only when a handler is attached.
    ''' </summary>
    Private Sub OnCreateSoftwarePackageProcedure2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageProcedure2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateSoftwarePackageProcedure2Completed(Me, New CreateSoftwarePackageProcedure2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same properties type as CreateSoftwarePackageProcedure2, plus a sourcePath string. The
    ''' return element name here starts with an upper-case letter, and it must match the service's
    ''' element exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateAddedSoftwarePackageProcedureResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateAddedSoftwarePackageProcedure2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String) As <System.Xml.Serialization.XmlElementAttribute("CreateAddedSoftwarePackageProcedureReturn", IsNullable:=true)> String
        ' Three-element array in parameter order. A Nothing sourcePath goes out as a nil element,
        ' because the parameter is marked IsNullable.
        Dim results() As Object = Me.Invoke("CreateAddedSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form. The callback and asyncState are handed to BeginInvoke unchanged.
    ''' </summary>
    Public Function BeginCreateAddedSoftwarePackageProcedure2( _
                ByVal sessionId As String, _
                ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2, _
                ByVal sourcePath As String, _
                ByVal callback As System.AsyncCallback, _
                ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateAddedSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for or collects the finished call, rethrowing its error, and casts the first element
    ''' of the results array to String.
    ''' </summary>
    Public Function EndCreateAddedSoftwarePackageProcedure2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CreateAddedSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2, ByVal sourcePath As String)
        Me.CreateAddedSoftwarePackageProcedure2Async(sessionId, softwarePackageProcedureProperties, sourcePath, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the completion delegate, then queues the three-value request under the
    ''' operation name.
    ''' </summary>
    Public Overloads Sub CreateAddedSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties2, ByVal sourcePath As String, ByVal userState As Object)
        If (Me.CreateAddedSoftwarePackageProcedure2OperationCompleted Is Nothing) Then
            Me.CreateAddedSoftwarePackageProcedure2OperationCompleted = AddressOf Me.OnCreateAddedSoftwarePackageProcedure2OperationCompleted
        End If
        Me.InvokeAsync("CreateAddedSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath}, Me.CreateAddedSoftwarePackageProcedure2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateAddedSoftwarePackageProcedure2Completed with the raw results, error,
    ''' cancellation flag and user state, but only when a handler exists.
    ''' </summary>
    Private Sub OnCreateAddedSoftwarePackageProcedure2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateAddedSoftwarePackageProcedure2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateAddedSoftwarePackageProcedure2Completed(Me, New CreateAddedSoftwarePackageProcedure2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an array of procedure properties. The two Long parameters carry no nullable
    ''' attribute, because a value type cannot be nil. XmlArrayAttribute expects a wrapper element
    ''' whose children are named softwarePackageProcedurePropertiesArray, and a nil wrapper comes
    ''' back as Nothing rather than an empty array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProceduresResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedures2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long) As <System.Xml.Serialization.XmlArrayAttribute("getSoftwarePackageProcedures", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties2()
        ' The Long values are boxed into the argument array. For listHandle 7 and a count of 10,
        ' the array is {sessionId, 7L, 10L}.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedures2", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures})
        ' The first element of the results array is the deserialized array. Casting it to any
        ' other array type would throw InvalidCastException.
        Return CType(results(0),SoftwarePackageProcedureProperties2())
    End Function
    
    ''' <summary>
    ''' Non-blocking form. The same three values are sent, and the array is read back by
    ''' EndGetSoftwarePackageProcedures2.
    ''' </summary>
    Public Function BeginGetSoftwarePackageProcedures2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedures2", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure, then casts the first element of the results array to the properties
    ''' array, which may be Nothing.
    ''' </summary>
    Public Function EndGetSoftwarePackageProcedures2(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureProperties2())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedures2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long)
        Me.GetSoftwarePackageProcedures2Async(sessionId, listHandle, noOfSoftwarePackageProcedures, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate on first use, then queues the request. The array result
    ''' arrives through GetSoftwarePackageProcedures2Completed.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedures2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal userState As Object)
        If (Me.GetSoftwarePackageProcedures2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedures2OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedures2OperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageProcedures2", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, Me.GetSoftwarePackageProcedures2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base class result in GetSoftwarePackageProcedures2CompletedEventArgs when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedures2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageProcedures2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageProcedures2Completed(Me, New GetSoftwarePackageProcedures2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches one procedure by id. The SoftwarePackageProcedurePropertiesRequired argument is
    ''' serialized and sent along with the id, and the reply is read from
    ''' GetSoftwarePackageProcedureReturn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProcedureResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedure2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageProcedureReturn", IsNullable:=true)> SoftwarePackageProcedureProperties2
        ' Argument order is the session id, the procedure id, then the properties-required object,
        ' matching the parameter order of this method.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired})
        ' Casts the first element of the results array to a single properties object. A nil return
        ' element gives Nothing.
        Return CType(results(0),SoftwarePackageProcedureProperties2)
    End Function
    
    ''' <summary>
    ''' Non-blocking form. It must be finished with EndGetSoftwarePackageProcedure2.
    ''' </summary>
    Public Function BeginGetSoftwarePackageProcedure2(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any error from the call, otherwise it returns the single properties object.
    ''' </summary>
    Public Function EndGetSoftwarePackageProcedure2(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties2
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureProperties2)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired)
        Me.GetSoftwarePackageProcedure2Async(sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start. The outcome is raised as GetSoftwarePackageProcedure2Completed on the
    ''' caller's captured context.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal userState As Object)
        If (Me.GetSoftwarePackageProcedure2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedure2OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedure2OperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageProcedure2", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, Me.GetSoftwarePackageProcedure2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class result into GetSoftwarePackageProcedure2CompletedEventArgs, but only
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedure2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageProcedure2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageProcedure2Completed(Me, New GetSoftwarePackageProcedure2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Update operation with no return value. The reply element is still expected under
    ''' SetSoftwarePackageProcedureResponse2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwarePackageProcedureResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackageProcedure2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties2)
        ' The results array is discarded. Success means only that Invoke returned without
        ' throwing.
        Me.Invoke("SetSoftwarePackageProcedure2", New Object() {sessionId, setSoftwarePackageProcedureProperties})
    End Sub
    
    ''' <summary>
    ''' Non-blocking form. The matching End call is still needed to learn whether the update failed.
    ''' </summary>
    Public Function BeginSetSoftwarePackageProcedure2(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwarePackageProcedure2", New Object() {sessionId, setSoftwarePackageProcedureProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Gives no value back. Its purpose is to wait for the call and rethrow any fault the call
    ''' raised.
    ''' </summary>
    Public Sub EndSetSoftwarePackageProcedure2(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties2)
        Me.SetSoftwarePackageProcedure2Async(sessionId, setSoftwarePackageProcedureProperties, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the completion delegate, then queues the update. Its outcome arrives through
    ''' SetSoftwarePackageProcedure2Completed.
    ''' </summary>
    Public Overloads Sub SetSoftwarePackageProcedure2Async(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties2, ByVal userState As Object)
        If (Me.SetSoftwarePackageProcedure2OperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageProcedure2OperationCompleted = AddressOf Me.OnSetSoftwarePackageProcedure2OperationCompleted
        End If
        Me.InvokeAsync("SetSoftwarePackageProcedure2", New Object() {sessionId, setSoftwarePackageProcedureProperties}, Me.SetSoftwarePackageProcedure2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetSoftwarePackageProcedure2Completed only when a handler is attached.
    ''' </summary>
    Private Sub OnSetSoftwarePackageProcedure2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePackageProcedure2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is enough here because the operation has no result.
            ' The Results of the InvokeCompletedEventArgs are ignored, and only the error, the
            ' cancellation flag and the user state are passed on.
            RaiseEvent SetSoftwarePackageProcedure2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameters and return type as GetSoftwarePackageProcedures2, but with its own operation
    ''' name, response element and return wrapper element. The items inside the wrapper are named
    ''' softwarePackageProcedurePropertiesArray, and a nil wrapper yields Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProcedureGroupSoftwarePackageProceduresResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageProcedureGroupSoftwarePackageProceduresReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties2()
        ' The operation name must match this method's name, because Invoke finds the SOAP metadata
        ' by that name. The array holds the session id followed by the two boxed Long values.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures})
        Return CType(results(0),SoftwarePackageProcedureProperties2())
    End Function
    
    ''' <summary>
    ''' Non-blocking form. The callback and asyncState go straight to BeginInvoke.
    ''' </summary>
    Public Function BeginGetSoftwarePackageProcedureGroupSoftwarePackageProcedures2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure, then casts the first element of the results array to the properties
    ''' array.
    ''' </summary>
    Public Function EndGetSoftwarePackageProcedureGroupSoftwarePackageProcedures2(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureProperties2())
    End Function
    
    ''' <summary>
    ''' Forwards to the overload that takes userState, passing Nothing.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long)
        Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2Async(sessionId, listHandle, noOfSoftwarePackageProcedures, Nothing)
    End Sub
    
End Class
