' Exposes the software-package-procedure operations of a SOAP web service as client methods on a
' partial proxy class that inherits SoapHttpClientProtocol. Each remote operation comes in several
' forms that share one operation name string: a blocking method built on Invoke, a Begin/End pair
' built on BeginInvoke and EndInvoke, and an event-based Async method whose private completion
' callback raises a Completed event. Every form sends its inputs as a positional Object array and
' reads the response back as an Object array, then casts each position to the declared output or
' return type. The list operations share a Long handle type: the Open calls report a handle with a
' total count, and GetSoftwarePackageProcedures and CloseSoftwarePackageProcedureList each take a
' listHandle, so callers pass that value from one call to the next. Per-operation delegate fields
' are filled on the first async call and reused after that.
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
    ''' Document/literal, wrapped style: the request body is a single element named after the
    ''' operation in the given namespace, with the ByVal inputs as child elements in declaration
    ''' order, and the ByRef parameters are read from the response wrapper. Invoke, BeginInvoke and
    ''' InvokeAsync all find this method's SOAP metadata through the string
    ''' "OpenSoftwarePackageProcedureList". Renaming this method without changing those literals
    ''' breaks every form of the call. The Specified parameters carry XmlIgnore, so they are never
    ''' elements of their own; the serializer uses them to report whether the matching element was
    ''' present in the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub OpenSoftwarePackageProcedureList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageProcedures As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwarePackageProceduresSpecified As Boolean)
        ' Only the four ByVal inputs go into the array, in signature order, because Invoke
        ' serializes by position. Invoke blocks until the response arrives and throws a
        ' SoapException if the service returns a fault.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired})
        ' The results array follows the order of the ByRef outputs: index 0 handle, 1 handle flag,
        ' 2 total count, 3 count flag. A nil handle element gives Nothing rather than zero, so
        ' callers must check HasValue or OpenListHandleSpecified before reading Value, and must
        ' unwrap it to the plain Long that the Get and Close calls take.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedures = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProceduresSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking, using the same input order as the blocking call.
    ''' The returned IAsyncResult must later be passed to EndOpenSoftwarePackageProcedureList, and
    ''' callback runs once the response is ready.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageProcedureList(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for a call started by BeginOpenSoftwarePackageProcedureList, then unpacks the same
    ''' four positions as the blocking call. A fault or transport error is thrown here, not from
    ''' Begin.
    ''' </summary>
    Public Sub EndOpenSoftwarePackageProcedureList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageProcedures As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageProceduresSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedures = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProceduresSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so the Completed event args for calls started this way carry no
    ''' caller token.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired)
        Me.OpenSoftwarePackageProcedureListAsync(sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports its outcome through the OpenSoftwarePackageProcedureListCompleted event rather than
    ''' through return values.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal userState As Object)
        ' The delegate field starts as Nothing. It is assigned once here and reused, so repeated
        ' async calls do not each build a new delegate.
        If (Me.OpenSoftwarePackageProcedureListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageProcedureListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageProcedureListOperationCompleted
        End If
        ' userState is returned on the event args, which lets a handler match each response to its
        ' call when several requests are outstanding.
        Me.InvokeAsync("OpenSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired}, Me.OpenSoftwarePackageProcedureListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the base class finishes the async call; arg is always the InvokeCompletedEventArgs
    ''' that InvokeAsync produces, so the cast below holds.
    ''' </summary>
    Private Sub OnOpenSoftwarePackageProcedureListOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached; with no handler the response is
        ' dropped and nothing else runs.
        If (Not (Me.OpenSoftwarePackageProcedureListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are all copied into the typed event args,
            ' which is how the handler receives the four output values.
            RaiseEvent OpenSoftwarePackageProcedureListCompleted(Me, New OpenSoftwarePackageProcedureListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches a batch of items for a list handle. The return attributes name the array wrapper
    ''' getSoftwarePackageProcedures and each item softwarePackageProcedurePropertiesArray. If the
    ''' response uses other names, the serializer skips those elements, and the result comes back
    ''' Nothing or short. A nil or missing wrapper yields Nothing, not an empty array, so test for
    ''' Nothing before looping.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedures(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long) As <System.Xml.Serialization.XmlArrayAttribute("getSoftwarePackageProcedures", IsNullable:=true), _
        System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties()
        ' listHandle and noOfSoftwarePackageProcedures are plain Long values with no nullable
        ' form, so they are always sent; for example, passing 25 sends 25 as the requested count
        ' on every call.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedures", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures})
        ' Position 0 is the only result, which is the deserialized item array.
        Return CType(results(0),SoftwarePackageProcedureProperties())
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the batch fetch. Finish it with EndGetSoftwarePackageProcedures,
    ''' passing the returned IAsyncResult.
    ''' </summary>
    Public Function BeginGetSoftwarePackageProcedures(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedures", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the same position-0 array as the blocking call, and throws any fault raised by the
    ''' request.
    ''' </summary>
    Public Function EndGetSoftwarePackageProcedures(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureProperties())
    End Function
    
    ''' <summary>
    ''' Leaves userState as Nothing, so the handler cannot tell overlapping batch requests apart
    ''' through the event args.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProceduresAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long)
        Me.GetSoftwarePackageProceduresAsync(sessionId, listHandle, noOfSoftwarePackageProcedures, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageProceduresAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal userState As Object)
        ' The completion delegate is created on first use and kept for later calls.
        If (Me.GetSoftwarePackageProceduresOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProceduresOperationCompleted = AddressOf Me.OnGetSoftwarePackageProceduresOperationCompleted
        End If
        ' The handle and count travel in the same order as in the blocking method.
        Me.InvokeAsync("GetSoftwarePackageProcedures", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, Me.GetSoftwarePackageProceduresOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProceduresOperationCompleted(ByVal arg As Object)
        ' No handler attached means the fetched array is discarded.
        If (Not (Me.GetSoftwarePackageProceduresCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array is handed on, and the typed event args give the handler the
            ' item array.
            RaiseEvent GetSoftwarePackageProceduresCompleted(Me, New GetSoftwarePackageProceduresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has no return value or ByRef outputs, so a fault thrown by Invoke is the only sign that the
    ''' request failed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub CloseSoftwarePackageProcedureList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Invoke's return array is not used here, because the operation declares no outputs.
        Me.Invoke("CloseSoftwarePackageProcedureList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Non-blocking start of the close request; it must be finished with
    ''' EndCloseSoftwarePackageProcedureList.
    ''' </summary>
    Public Function BeginCloseSoftwarePackageProcedureList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageProcedureList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads nothing from the response, and only waits for completion and rethrows any fault.
    ''' </summary>
    Public Sub EndCloseSoftwarePackageProcedureList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Leaves userState as Nothing.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageProcedureListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The delegate field is assigned once and reused by later close calls.
        If (Me.CloseSoftwarePackageProcedureListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageProcedureListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageProcedureListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageProcedureList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageProcedureListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageProcedureListOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the completion, including any error, is not reported.
        If (Not (Me.CloseSoftwarePackageProcedureListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Because there are no outputs, the plain AsyncCompletedEventArgs is used, carrying
            ' only Error, Cancelled and UserState, and invokeArgs.Results is not passed on.
            RaiseEvent CloseSoftwarePackageProcedureListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches a single item by id. It takes the same SoftwarePackageProcedurePropertiesRequired
    ''' type as OpenSoftwarePackageProcedureList. The return element is named
    ''' GetSoftwarePackageProcedureReturn and may be nil, in which case the method returns Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedure(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageProcedureReturn", IsNullable:=true)> SoftwarePackageProcedureProperties
        ' The three inputs are serialized in signature order, and all three allow nil elements
        ' when passed as Nothing.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired})
        Return CType(results(0),SoftwarePackageProcedureProperties)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the single-item fetch; pass the result to
    ''' EndGetSoftwarePackageProcedure.
    ''' </summary>
    Public Function BeginGetSoftwarePackageProcedure(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Casts position 0 the same way as the blocking call, so it also returns Nothing for a nil
    ''' element.
    ''' </summary>
    Public Function EndGetSoftwarePackageProcedure(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureProperties)
    End Function
    
    Public Overloads Sub GetSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired)
        Me.GetSoftwarePackageProcedureAsync(sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal userState As Object)
        ' The completion delegate is built once and cached in its field.
        If (Me.GetSoftwarePackageProcedureOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, Me.GetSoftwarePackageProcedureOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProcedureOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is attached.
        If (Not (Me.GetSoftwarePackageProcedureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the whole Results array, from which the single item is
            ' exposed.
            RaiseEvent GetSoftwarePackageProcedureCompleted(Me, New GetSoftwarePackageProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one properties object that describes the update. With no outputs declared, success is
    ''' signalled only by the absence of an exception.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub SetSoftwarePackageProcedure(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties)
        ' The return array from Invoke is ignored, because the operation has no outputs.
        Me.Invoke("SetSoftwarePackageProcedure", New Object() {sessionId, setSoftwarePackageProcedureProperties})
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of the update; complete it with EndSetSoftwarePackageProcedure.
    ''' </summary>
    Public Function BeginSetSoftwarePackageProcedure(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwarePackageProcedure", New Object() {sessionId, setSoftwarePackageProcedureProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Only waits and rethrows any fault, with no values to unpack.
    ''' </summary>
    Public Sub EndSetSoftwarePackageProcedure(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties)
        Me.SetSoftwarePackageProcedureAsync(sessionId, setSoftwarePackageProcedureProperties, Nothing)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties, ByVal userState As Object)
        ' The delegate is assigned on the first call and reused after that.
        If (Me.SetSoftwarePackageProcedureOperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageProcedureOperationCompleted = AddressOf Me.OnSetSoftwarePackageProcedureOperationCompleted
        End If
        Me.InvokeAsync("SetSoftwarePackageProcedure", New Object() {sessionId, setSoftwarePackageProcedureProperties}, Me.SetSoftwarePackageProcedureOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePackageProcedureOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePackageProcedureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the close operation, the update uses the plain AsyncCompletedEventArgs because
            ' there are no results to carry.
            RaiseEvent SetSoftwarePackageProcedureCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Creates a dependency from one properties object and returns a String from the element
    ''' CreateSoftwarePackageProcedureDependencyReturn. A nil element yields Nothing, so callers
    ''' should not assume a value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageProcedureDependency(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureDependency As CreateSoftwarePackageProcedureDependencyProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateSoftwarePackageProcedureDependencyReturn", IsNullable:=true)> String
        ' The session id comes first and the dependency object second, matching the signature
        ' order that Invoke relies on.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageProcedureDependency", New Object() {sessionId, softwarePackageProcedureDependency})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form; EndCreateSoftwarePackageProcedureDependency returns the same String.
    ''' </summary>
    Public Function BeginCreateSoftwarePackageProcedureDependency(ByVal sessionId As String, ByVal softwarePackageProcedureDependency As CreateSoftwarePackageProcedureDependencyProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwarePackageProcedureDependency", New Object() {sessionId, softwarePackageProcedureDependency}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Casts position 0 to String, as the blocking call does.
    ''' </summary>
    Public Function EndCreateSoftwarePackageProcedureDependency(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSoftwarePackageProcedureDependencyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureDependency As CreateSoftwarePackageProcedureDependencyProperties)
        Me.CreateSoftwarePackageProcedureDependencyAsync(sessionId, softwarePackageProcedureDependency, Nothing)
    End Sub
    
    Public Overloads Sub CreateSoftwarePackageProcedureDependencyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureDependency As CreateSoftwarePackageProcedureDependencyProperties, ByVal userState As Object)
        ' The completion delegate is created once and cached.
        If (Me.CreateSoftwarePackageProcedureDependencyOperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedureDependencyOperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedureDependencyOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePackageProcedureDependency", New Object() {sessionId, softwarePackageProcedureDependency}, Me.CreateSoftwarePackageProcedureDependencyOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePackageProcedureDependencyOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageProcedureDependencyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args take the full Results array so the handler can read the
            ' returned String.
            RaiseEvent CreateSoftwarePackageProcedureDependencyCompleted(Me, New CreateSoftwarePackageProcedureDependencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Follows the same four-output pattern as OpenSoftwarePackageProcedureList: handle and flag,
    ''' then total count and flag. It takes three inputs keyed by a procedure id rather than a
    ''' package id. The Specified parameters again carry XmlIgnore and only report whether their
    ''' elements were present.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub OpenSoftwarePackageProcedureDependencyList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureDependencyPropertiesRequired As SoftwarePackageProcedureDependencyPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageProcedureDependencies As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwarePackageProcedureDependenciesSpecified As Boolean)
        ' Only the three ByVal inputs are sent, in signature order; the ByRef outputs come back in
        ' results.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageProcedureDependencyList", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedureDependencyPropertiesRequired})
        ' Index 0 to 3 map as handle, handle flag, dependency count, count flag. A nil handle
        ' gives Nothing, so check HasValue or the flag before using it.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedureDependencies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProcedureDependenciesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Non-blocking start, with the same three inputs in the same order.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageProcedureDependencyList(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedureDependencyPropertiesRequired As SoftwarePackageProcedureDependencyPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageProcedureDependencyList", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedureDependencyPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the same four positions as the blocking call, and rethrows any fault raised by the
    ''' request.
    ''' </summary>
    Public Sub EndOpenSoftwarePackageProcedureDependencyList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageProcedureDependencies As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageProcedureDependenciesSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedureDependencies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProcedureDependenciesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Leaves userState as Nothing.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageProcedureDependencyListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedureDependencyPropertiesRequired As SoftwarePackageProcedureDependencyPropertiesRequired)
        Me.OpenSoftwarePackageProcedureDependencyListAsync(sessionId, softwarePackageProcedureId, softwarePackageProcedureDependencyPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageProcedureDependencyListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedureDependencyPropertiesRequired As SoftwarePackageProcedureDependencyPropertiesRequired, ByVal userState As Object)
        ' The delegate field is set on the first call and reused after that.
        If (Me.OpenSoftwarePackageProcedureDependencyListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageProcedureDependencyListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageProcedureDependencyListOperationCompleted
        End If
        Me.InvokeAsync("OpenSoftwarePackageProcedureDependencyList", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedureDependencyPropertiesRequired}, Me.OpenSoftwarePackageProcedureDependencyListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePackageProcedureDependencyListOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is attached, otherwise the handle and count are dropped.
        If (Not (Me.OpenSoftwarePackageProcedureDependencyListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four output values reach the handler through the typed event args built from the
            ' full Results array.
            RaiseEvent OpenSoftwarePackageProcedureDependencyListCompleted(Me, New OpenSoftwarePackageProcedureDependencyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
