' Client-side SOAP proxy operations for one web service: updating a software package volume,
' listing a volume's elements, and finding, creating and deleting package procedures. Each
' operation comes in four forms: a blocking method; a Begin/End pair over IAsyncResult; an
' event-based ...Async method; and a private completion handler that turns the base class's
' InvokeCompletedEventArgs into that operation's Completed event. All forms send the same ordered
' argument array under the same operation name. The only state they share is a lazily created
' completion delegate per operation. Element listing is a three-step sequence: Open returns a Long
' handle and a total count, and Get and Close each take a Long listHandle.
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
    ''' Runs on the completion of a GetSoftwarePackageVolumeAsync call. It checks the event's
    ''' backing field first, so no event-args object is built when nothing has subscribed.
    ''' </summary>
    Private Sub OnGetSoftwarePackageVolumeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageVolumeCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs here, so the cast holds.
            ' Results, Error, Cancelled and UserState are copied into the typed args so handlers
            ' can tell a failed or cancelled call apart from a successful one.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageVolumeCompleted(Me, New GetSoftwarePackageVolumeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped style with an empty SOAPAction. The request and response are
    ''' single wrapper elements in the namespace given here, and the child elements follow the
    ''' parameter order. Reordering or renaming parameters changes the message on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackageVolume(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePackageVolumeProperties As SetSoftwarePackageVolumeProperties)
        ' Invoke serializes the two arguments in array order and blocks until the response
        ' arrives. A SOAP fault returned by the server surfaces as an exception from Invoke, so
        ' the absence of a return value means only that there is no response payload.
        Me.Invoke("SetSoftwarePackageVolume", New Object() {sessionId, setSoftwarePackageVolumeProperties})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback fires when the call finishes, and the
    ''' returned IAsyncResult must later be passed to EndSetSoftwarePackageVolume to complete the
    ''' call and observe any error.
    ''' </summary>
    Public Function BeginSetSoftwarePackageVolume(ByVal sessionId As String, ByVal setSoftwarePackageVolumeProperties As SetSoftwarePackageVolumeProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwarePackageVolume", New Object() {sessionId, setSoftwarePackageVolumeProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits if the call is still running and rethrows any failure. Skipping this call
    ''' leaves errors unobserved.
    ''' </summary>
    Public Sub EndSetSoftwarePackageVolume(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload; a Nothing userState still works, but the caller then cannot tell which
    ''' of several calls raised the event.
    ''' </summary>
    Public Overloads Sub SetSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal setSoftwarePackageVolumeProperties As SetSoftwarePackageVolumeProperties)
        Me.SetSoftwarePackageVolumeAsync(sessionId, setSoftwarePackageVolumeProperties, Nothing)
    End Sub
    
    Public Overloads Sub SetSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal setSoftwarePackageVolumeProperties As SetSoftwarePackageVolumeProperties, ByVal userState As Object)
        ' The delegate is created once and stored in a field, so repeated async calls reuse one
        ' callback instead of allocating a new one each time.
        If (Me.SetSoftwarePackageVolumeOperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageVolumeOperationCompleted = AddressOf Me.OnSetSoftwarePackageVolumeOperationCompleted
        End If
        ' Completion is routed through the stored delegate to
        ' OnSetSoftwarePackageVolumeOperationCompleted. The userState comes back unchanged in the
        ' event args.
        Me.InvokeAsync("SetSoftwarePackageVolume", New Object() {sessionId, setSoftwarePackageVolumeProperties}, Me.SetSoftwarePackageVolumeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Because the operation returns no data, only error, cancellation and userState are reported,
    ''' using the plain AsyncCompletedEventArgs.
    ''' </summary>
    Private Sub OnSetSoftwarePackageVolumeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePackageVolumeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetSoftwarePackageVolumeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The four ByRef parameters are outputs only. The two Specified flags carry XmlIgnore, so they
    ''' never become message elements; they report whether the matching Nullable element appeared in
    ''' the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageVolumeElementList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeId As String, ByVal elementTypeMask As ElementTypeMask, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal folderPath As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeElementPropertiesRequired As SoftwarePackageVolumeElementPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageVolumeElements As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageVolumeElementsSpecified As Boolean)
        ' Only the five inputs are sent; whatever the ByRef parameters held on entry is discarded.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageVolumeElementList", New Object() {sessionId, softwarePackageVolumeId, elementTypeMask, folderPath, softwarePackageVolumeElementPropertiesRequired})
        ' Response values arrive positionally: 0 = handle, 1 = handle Specified flag, 2 = total
        ' count, 3 = count Specified flag. If results(1) is False, the handle element was absent,
        ' and OpenListHandle should not be relied on.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageVolumeElements = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageVolumeElementsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Takes only the inputs; the handle and count become available only through
    ''' EndOpenSoftwarePackageVolumeElementList.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageVolumeElementList(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal elementTypeMask As ElementTypeMask, ByVal folderPath As String, ByVal softwarePackageVolumeElementPropertiesRequired As SoftwarePackageVolumeElementPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageVolumeElementList", New Object() {sessionId, softwarePackageVolumeId, elementTypeMask, folderPath, softwarePackageVolumeElementPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the same four positional results as the blocking
    ''' OpenSoftwarePackageVolumeElementList, so both paths give identical outputs for the same
    ''' response.
    ''' </summary>
    Public Sub EndOpenSoftwarePackageVolumeElementList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageVolumeElements As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageVolumeElementsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageVolumeElements = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageVolumeElementsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState to the full overload below.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageVolumeElementListAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal elementTypeMask As ElementTypeMask, ByVal folderPath As String, ByVal softwarePackageVolumeElementPropertiesRequired As SoftwarePackageVolumeElementPropertiesRequired)
        Me.OpenSoftwarePackageVolumeElementListAsync(sessionId, softwarePackageVolumeId, elementTypeMask, folderPath, softwarePackageVolumeElementPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageVolumeElementListAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal elementTypeMask As ElementTypeMask, ByVal folderPath As String, ByVal softwarePackageVolumeElementPropertiesRequired As SoftwarePackageVolumeElementPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created lazily, once per proxy instance, as for the other
        ' operations.
        If (Me.OpenSoftwarePackageVolumeElementListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageVolumeElementListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageVolumeElementListOperationCompleted
        End If
        ' The argument array must match the blocking call's array exactly in order and count;
        ' otherwise the async path sends a different message.
        Me.InvokeAsync("OpenSoftwarePackageVolumeElementList", New Object() {sessionId, softwarePackageVolumeId, elementTypeMask, folderPath, softwarePackageVolumeElementPropertiesRequired}, Me.OpenSoftwarePackageVolumeElementListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handlers receive the raw four-element Results array wrapped in the typed event args; reading
    ''' it follows the same index order as the blocking call.
    ''' </summary>
    Private Sub OnOpenSoftwarePackageVolumeElementListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePackageVolumeElementListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenSoftwarePackageVolumeElementListCompleted(Me, New OpenSoftwarePackageVolumeElementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the response array whose wrapper element is GetSoftwarePackageVolumeElementsReturn
    ''' and whose items are named softwarePackageVolumeElementPropertiesArray. The wrapper may be
    ''' nil, but individual items may not.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageVolumeElements(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal totalNoOfElements As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageVolumeElementsReturn", IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageVolumeElementPropertiesArray", IsNullable:=false)> SoftwarePackageVolumeElementProperties()
        ' listHandle and totalNoOfElements are plain Long values, not Nullable. A handle taken
        ' from OpenSoftwarePackageVolumeElementList must therefore be unwrapped first. For
        ' example, OpenListHandle.Value throws InvalidOperationException when the handle is
        ' Nothing, before any request is sent.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageVolumeElements", New Object() {sessionId, listHandle, totalNoOfElements})
        ' Because the return element is nullable, a nil response yields Nothing rather than an
        ' empty array, so callers should check for Nothing before iterating.
        Return CType(results(0),SoftwarePackageVolumeElementProperties())
    End Function
    
    ''' <summary>
    ''' Same arguments as the blocking call; the array is retrieved through
    ''' EndGetSoftwarePackageVolumeElements.
    ''' </summary>
    Public Function BeginGetSoftwarePackageVolumeElements(ByVal sessionId As String, ByVal listHandle As Long, ByVal totalNoOfElements As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageVolumeElements", New Object() {sessionId, listHandle, totalNoOfElements}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows any call failure before results(0) is read.
    ''' </summary>
    Public Function EndGetSoftwarePackageVolumeElements(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageVolumeElementProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageVolumeElementProperties())
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageVolumeElementsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal totalNoOfElements As Long)
        Me.GetSoftwarePackageVolumeElementsAsync(sessionId, listHandle, totalNoOfElements, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageVolumeElementsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal totalNoOfElements As Long, ByVal userState As Object)
        ' Lazily stores the completion delegate for reuse across calls.
        If (Me.GetSoftwarePackageVolumeElementsOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageVolumeElementsOperationCompleted = AddressOf Me.OnGetSoftwarePackageVolumeElementsOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageVolumeElements", New Object() {sessionId, listHandle, totalNoOfElements}, Me.GetSoftwarePackageVolumeElementsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the Results array so subscribers can read the returned element array from the typed
    ''' event args.
    ''' </summary>
    Private Sub OnGetSoftwarePackageVolumeElementsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageVolumeElementsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageVolumeElementsCompleted(Me, New GetSoftwarePackageVolumeElementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same Long list handle as GetSoftwarePackageVolumeElements; there are no outputs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageVolumeElementList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' A failure is reported only as an exception from Invoke.
        Me.Invoke("CloseSoftwarePackageVolumeElementList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Must be completed through EndCloseSoftwarePackageVolumeElementList to observe any failure.
    ''' </summary>
    Public Function BeginCloseSoftwarePackageVolumeElementList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageVolumeElementList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the call.
    ''' </summary>
    Public Sub EndCloseSoftwarePackageVolumeElementList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageVolumeElementListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageVolumeElementListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageVolumeElementListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it in its field.
        If (Me.CloseSoftwarePackageVolumeElementListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageVolumeElementListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageVolumeElementListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageVolumeElementList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageVolumeElementListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reports only error, cancellation and userState, because the operation returns nothing.
    ''' </summary>
    Private Sub OnCloseSoftwarePackageVolumeElementListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageVolumeElementListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseSoftwarePackageVolumeElementListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Every lookup argument except the task enum is a nullable string, so passing Nothing sends a
    ''' nil element rather than omitting it. The single string result comes from the
    ''' FindSoftwarePackageProcedureReturn element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindSoftwarePackageProcedure(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVersion As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureName As String, ByVal softwarePackageProcedureTask As SoftwarePackageProcedureTask) As <System.Xml.Serialization.XmlElementAttribute("FindSoftwarePackageProcedureReturn", IsNullable:=true)> String
        ' The five arguments are sent in declaration order, which fixes the order of the child
        ' elements in the request.
        Dim results() As Object = Me.Invoke("FindSoftwarePackageProcedure", New Object() {sessionId, softwarePackageName, softwarePackageVersion, softwarePackageProcedureName, softwarePackageProcedureTask})
        ' A nil return element yields Nothing, so callers must handle a missing result.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Same argument array as the blocking form; the string result is read through
    ''' EndFindSoftwarePackageProcedure.
    ''' </summary>
    Public Function BeginFindSoftwarePackageProcedure(ByVal sessionId As String, ByVal softwarePackageName As String, ByVal softwarePackageVersion As String, ByVal softwarePackageProcedureName As String, ByVal softwarePackageProcedureTask As SoftwarePackageProcedureTask, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("FindSoftwarePackageProcedure", New Object() {sessionId, softwarePackageName, softwarePackageVersion, softwarePackageProcedureName, softwarePackageProcedureTask}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the single result slot after EndInvoke has rethrown any failure.
    ''' </summary>
    Public Function EndFindSoftwarePackageProcedure(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub FindSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageName As String, ByVal softwarePackageVersion As String, ByVal softwarePackageProcedureName As String, ByVal softwarePackageProcedureTask As SoftwarePackageProcedureTask)
        Me.FindSoftwarePackageProcedureAsync(sessionId, softwarePackageName, softwarePackageVersion, softwarePackageProcedureName, softwarePackageProcedureTask, Nothing)
    End Sub
    
    Public Overloads Sub FindSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageName As String, ByVal softwarePackageVersion As String, ByVal softwarePackageProcedureName As String, ByVal softwarePackageProcedureTask As SoftwarePackageProcedureTask, ByVal userState As Object)
        ' Lazily creates and stores the completion delegate.
        If (Me.FindSoftwarePackageProcedureOperationCompleted Is Nothing) Then
            Me.FindSoftwarePackageProcedureOperationCompleted = AddressOf Me.OnFindSoftwarePackageProcedureOperationCompleted
        End If
        Me.InvokeAsync("FindSoftwarePackageProcedure", New Object() {sessionId, softwarePackageName, softwarePackageVersion, softwarePackageProcedureName, softwarePackageProcedureTask}, Me.FindSoftwarePackageProcedureOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Passes the Results array so the typed event args can expose the returned string.
    ''' </summary>
    Private Sub OnFindSoftwarePackageProcedureOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindSoftwarePackageProcedureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindSoftwarePackageProcedureCompleted(Me, New FindSoftwarePackageProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return element here is createSoftwarePackageProcedureReturn, starting in lower case,
    ''' unlike FindSoftwarePackageProcedureReturn. XML element names are case-sensitive, so this
    ''' spelling must match the response exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageProcedure(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties) As <System.Xml.Serialization.XmlElementAttribute("createSoftwarePackageProcedureReturn", IsNullable:=true)> String
        ' Sends the session and a single properties object; the serializer writes that object's
        ' members as child elements.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureProperties})
        ' Yields Nothing if the return element is nil.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The result is retrieved through EndCreateSoftwarePackageProcedure.
    ''' </summary>
    Public Function BeginCreateSoftwarePackageProcedure(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure before the string result is read.
    ''' </summary>
    Public Function EndCreateSoftwarePackageProcedure(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CreateSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties)
        Me.CreateSoftwarePackageProcedureAsync(sessionId, softwarePackageProcedureProperties, Nothing)
    End Sub
    
    Public Overloads Sub CreateSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties, ByVal userState As Object)
        ' Lazily creates and stores the completion delegate.
        If (Me.CreateSoftwarePackageProcedureOperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedureOperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedureOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureProperties}, Me.CreateSoftwarePackageProcedureOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Passes the Results array so the typed event args can expose the returned string.
    ''' </summary>
    Private Sub OnCreateSoftwarePackageProcedureOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageProcedureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateSoftwarePackageProcedureCompleted(Me, New CreateSoftwarePackageProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The id array is wrapped in a nullable element, with each id written as a stringElements
    ''' item. Passing Nothing sends a nil wrapper, while an empty array sends a wrapper with no
    ''' items.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePackageProcedures(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureIds() As String)
        ' One request carries all ids. There is no return value, so any failure can only surface
        ' as an exception from Invoke.
        Me.Invoke("DeleteSoftwarePackageProcedures", New Object() {sessionId, softwarePackageProcedureIds})
    End Sub
    
    ''' <summary>
    ''' Must be completed through EndDeleteSoftwarePackageProcedures to observe any failure.
    ''' </summary>
    Public Function BeginDeleteSoftwarePackageProcedures(ByVal sessionId As String, ByVal softwarePackageProcedureIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSoftwarePackageProcedures", New Object() {sessionId, softwarePackageProcedureIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the call.
    ''' </summary>
    Public Sub EndDeleteSoftwarePackageProcedures(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub DeleteSoftwarePackageProceduresAsync(ByVal sessionId As String, ByVal softwarePackageProcedureIds() As String)
        Me.DeleteSoftwarePackageProceduresAsync(sessionId, softwarePackageProcedureIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePackageProceduresAsync(ByVal sessionId As String, ByVal softwarePackageProcedureIds() As String, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it in its field.
        If (Me.DeleteSoftwarePackageProceduresOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePackageProceduresOperationCompleted = AddressOf Me.OnDeleteSoftwarePackageProceduresOperationCompleted
        End If
        Me.InvokeAsync("DeleteSoftwarePackageProcedures", New Object() {sessionId, softwarePackageProcedureIds}, Me.DeleteSoftwarePackageProceduresOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Uses plain AsyncCompletedEventArgs, because the operation has no result to pass on.
    ''' </summary>
    Private Sub OnDeleteSoftwarePackageProceduresOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePackageProceduresCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteSoftwarePackageProceduresCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
