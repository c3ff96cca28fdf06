' Client-side proxy methods that send SOAP requests for software package and
' package-procedure-dependency operations and turn the replies into typed values. Each operation
' comes in four forms that all name the same remote method: a blocking call through Invoke, a
' Begin/End pair over BeginInvoke and EndInvoke, and an event-based pair over InvokeAsync whose
' completion handler raises a matching Completed event. The blocking method carries the
' serialization attributes, and the other three forms reach that metadata through the shared
' method-name string. Every operation takes a sessionId first, and the dependency fetch and close
' operations share a listHandle value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Document/literal with wrapped parameters: the arguments travel as child elements of one
    ''' element named after the operation, and the reply is unwrapped the same way. The two Long
    ''' arguments are sent as 64-bit integer elements. Invoke serializes this signature's parameter
    ''' names and order, so the Begin and Async forms below must build their argument arrays in
    ''' exactly this order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureDependencies(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureDependencies As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedureDependencyPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageProcedureDependenciesReturn", IsNullable:=true)> SoftwarePackageProcedureDependencyProperties()
        ' Invoke looks up this method's SOAP attributes by the name string, so the string must
        ' stay equal to the method name. The Object array is matched to the parameters by
        ' position. The call blocks until the reply arrives and throws if the server returns a
        ' SOAP fault.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureDependencies", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureDependencies})
        ' Index 0 of results holds the return value. Because the return array is marked nullable,
        ' a nil reply comes back as Nothing and CType passes it through without throwing, so
        ' callers should check for Nothing before indexing. For example, a reply with three item
        ' elements yields a three-element array.
        Return CType(results(0),SoftwarePackageProcedureDependencyProperties())
    End Function
    
    ''' <summary>
    ''' Starts the same remote call without blocking. The IAsyncResult returned here must be handed
    ''' to EndGetSoftwarePackageProcedureDependencies to collect the array, and callback, if given,
    ''' runs once the reply has arrived.
    ''' </summary>
    Public Function BeginGetSoftwarePackageProcedureDependencies(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureDependencies As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedureDependencies", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureDependencies}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackageProcedureDependencies(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureDependencyProperties()
        ' EndInvoke waits if the call is still running and rethrows any error raised during it, so
        ' a fault surfaces at this call and not when the Begin method returns.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureDependencyProperties())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so handlers of the Completed event receive Nothing in UserState
    ''' and cannot use it to tell concurrent calls apart.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedureDependenciesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureDependencies As Long)
        Me.GetSoftwarePackageProcedureDependenciesAsync(sessionId, listHandle, noOfSoftwarePackageProcedureDependencies, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageProcedureDependenciesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureDependencies As Long, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in the field, so every later
        ' call on this instance reuses that one delegate instead of allocating a new one.
        If (Me.GetSoftwarePackageProcedureDependenciesOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureDependenciesOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureDependenciesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, it calls the stored delegate with
        ' an InvokeCompletedEventArgs, which the handler below unpacks. userState is handed back
        ' unchanged in that event so a caller can match replies to requests.
        Me.InvokeAsync("GetSoftwarePackageProcedureDependencies", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureDependencies}, Me.GetSoftwarePackageProcedureDependenciesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each completed async call of this operation. Errors and cancellation are not
    ''' thrown here; they travel in the Error and Cancelled values of the args it raises.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureDependenciesOperationCompleted(ByVal arg As Object)
        ' GetSoftwarePackageProcedureDependenciesCompletedEvent is the backing field that Visual
        ' Basic generates for the event. It is Nothing when no handler is attached, and in that
        ' case the reply is dropped without building event args.
        If (Not (Me.GetSoftwarePackageProcedureDependenciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, so the typed event args receive the returned
            ' array at index 0 together with the error, the cancel flag and the caller's state.
            RaiseEvent GetSoftwarePackageProcedureDependenciesCompleted(Me, New GetSoftwarePackageProcedureDependenciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same listHandle as the fetch operation above and returns nothing. This class keeps
    ''' no record of handles, so pairing each handle with its close call is left to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageProcedureDependencyList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The result array from Invoke is discarded because the operation has no return element. A
        ' SOAP fault still throws here, which is the only sign that the close failed.
        Me.Invoke("CloseSoftwarePackageProcedureDependencyList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseSoftwarePackageProcedureDependencyList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageProcedureDependencyList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must still be called after BeginCloseSoftwarePackageProcedureDependencyList. Even with no
    ''' return value, EndInvoke is the only place a failed call is reported.
    ''' </summary>
    Public Sub EndCloseSoftwarePackageProcedureDependencyList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageProcedureDependencyListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageProcedureDependencyListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate pattern as the fetch above. Each operation has its own delegate field, so
    ''' completions route only to the matching handler and event.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageProcedureDependencyListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageProcedureDependencyListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageProcedureDependencyListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageProcedureDependencyListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageProcedureDependencyList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageProcedureDependencyListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageProcedureDependencyListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageProcedureDependencyListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Because there is no return value, the plain AsyncCompletedEventArgs is enough and
            ' invokeArgs.Results is ignored. Handlers learn only whether the close failed or was
            ' cancelled, plus their own state.
            RaiseEvent CloseSoftwarePackageProcedureDependencyListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' softwarePackageProcedureDepIds is serialized as a wrapper element holding one stringElements
    ''' child per id. For example, {"a","b"} becomes two such children. Because the array is
    ''' nullable, a Nothing array is sent as a nil element, while an array with no entries yields a
    ''' wrapper with no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePackageProcedureDependency(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureDepIds() As String)
        ' Sends the session and the id array in one request. Nothing comes back on success, and a
        ' fault surfaces as an exception from Invoke.
        Me.Invoke("DeleteSoftwarePackageProcedureDependency", New Object() {sessionId, softwarePackageProcedureDepIds})
    End Sub
    
    ''' <summary>
    ''' Argument order must match the blocking method, sessionId then the id array, since
    ''' serialization follows that method's signature.
    ''' </summary>
    Public Function BeginDeleteSoftwarePackageProcedureDependency(ByVal sessionId As String, ByVal softwarePackageProcedureDepIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSoftwarePackageProcedureDependency", New Object() {sessionId, softwarePackageProcedureDepIds}, callback, asyncState)
    End Function
    
    Public Sub EndDeleteSoftwarePackageProcedureDependency(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke returns nothing useful here, but it must still be called to observe a delete
        ' that failed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePackageProcedureDependencyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureDepIds() As String)
        Me.DeleteSoftwarePackageProcedureDependencyAsync(sessionId, softwarePackageProcedureDepIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePackageProcedureDependencyAsync(ByVal sessionId As String, ByVal softwarePackageProcedureDepIds() As String, ByVal userState As Object)
        ' The delegate is created once per instance, and the same handler serves every concurrent
        ' delete started through this method.
        If (Me.DeleteSoftwarePackageProcedureDependencyOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePackageProcedureDependencyOperationCompleted = AddressOf Me.OnDeleteSoftwarePackageProcedureDependencyOperationCompleted
        End If
        Me.InvokeAsync("DeleteSoftwarePackageProcedureDependency", New Object() {sessionId, softwarePackageProcedureDepIds}, Me.DeleteSoftwarePackageProcedureDependencyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the delete Completed event only if a handler is attached. Failures arrive through the
    ''' event args' Error value and are not thrown.
    ''' </summary>
    Private Sub OnDeleteSoftwarePackageProcedureDependencyOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePackageProcedureDependencyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is ignored because the delete returns nothing. Only the error, the cancel
            ' flag and userState reach the handler.
            RaiseEvent DeleteSoftwarePackageProcedureDependencyCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the procedure properties object and a sourcePath string together. All three arguments
    ''' are nullable elements, so Nothing is written as an explicit nil element rather than being
    ''' left out of the request, and the reply is a single string element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateAddedSoftwarePackageProcedure(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String) As <System.Xml.Serialization.XmlElementAttribute("CreateAddedSoftwarePackageProcedureReturn", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("CreateAddedSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath})
        ' CType only unboxes the reply string. A nil return element gives Nothing, which callers
        ' should test for before use.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateAddedSoftwarePackageProcedure(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties, ByVal sourcePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateAddedSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath}, callback, asyncState)
    End Function
    
    Public Function EndCreateAddedSoftwarePackageProcedure(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking form: index 0 of the EndInvoke result is the returned
        ' string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateAddedSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties, ByVal sourcePath As String)
        Me.CreateAddedSoftwarePackageProcedureAsync(sessionId, softwarePackageProcedureProperties, sourcePath, Nothing)
    End Sub
    
    Public Overloads Sub CreateAddedSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties, ByVal sourcePath As String, ByVal userState As Object)
        ' Creates the delegate lazily, once per proxy instance, and stores it for all later calls
        ' of this operation.
        If (Me.CreateAddedSoftwarePackageProcedureOperationCompleted Is Nothing) Then
            Me.CreateAddedSoftwarePackageProcedureOperationCompleted = AddressOf Me.OnCreateAddedSoftwarePackageProcedureOperationCompleted
        End If
        Me.InvokeAsync("CreateAddedSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath}, Me.CreateAddedSoftwarePackageProcedureOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateAddedSoftwarePackageProcedureOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateAddedSoftwarePackageProcedureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args are given the whole Results array, so the returned string
            ' reaches handlers through index 0 of that array.
            RaiseEvent CreateAddedSoftwarePackageProcedureCompleted(Me, New CreateAddedSoftwarePackageProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' importSoftwarePackageProperties is the only payload besides the session. XmlSerializer
    ''' writes it as one nullable element built from its public members, and the reply is one string
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ImportSoftwarePackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal importSoftwarePackageProperties As ImportSoftwarePackageProperties) As <System.Xml.Serialization.XmlElementAttribute("ImportSoftwarePackageReturn", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("ImportSoftwarePackage", New Object() {sessionId, importSoftwarePackageProperties})
        ' A nil return element comes back as Nothing rather than throwing in the cast.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginImportSoftwarePackage(ByVal sessionId As String, ByVal importSoftwarePackageProperties As ImportSoftwarePackageProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the import without blocking. Collect the string with EndImportSoftwarePackage,
        ' passing the IAsyncResult returned here.
        Return Me.BeginInvoke("ImportSoftwarePackage", New Object() {sessionId, importSoftwarePackageProperties}, callback, asyncState)
    End Function
    
    Public Function EndImportSoftwarePackage(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any failure of the import is rethrown by EndInvoke before this cast runs.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ImportSoftwarePackageAsync(ByVal sessionId As String, ByVal importSoftwarePackageProperties As ImportSoftwarePackageProperties)
        Me.ImportSoftwarePackageAsync(sessionId, importSoftwarePackageProperties, Nothing)
    End Sub
    
    Public Overloads Sub ImportSoftwarePackageAsync(ByVal sessionId As String, ByVal importSoftwarePackageProperties As ImportSoftwarePackageProperties, ByVal userState As Object)
        ' A single stored delegate serves every async import on this instance. userState is the
        ' only thing that separates concurrent calls.
        If (Me.ImportSoftwarePackageOperationCompleted Is Nothing) Then
            Me.ImportSoftwarePackageOperationCompleted = AddressOf Me.OnImportSoftwarePackageOperationCompleted
        End If
        Me.InvokeAsync("ImportSoftwarePackage", New Object() {sessionId, importSoftwarePackageProperties}, Me.ImportSoftwarePackageOperationCompleted, userState)
    End Sub
    
    Private Sub OnImportSoftwarePackageOperationCompleted(ByVal arg As Object)
        If (Not (Me.ImportSoftwarePackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the Results array, so the returned string sits at index 0
            ' alongside the error and cancel flags.
            RaiseEvent ImportSoftwarePackageCompleted(Me, New ImportSoftwarePackageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Name and version travel as separate nullable string elements. Passing Nothing for either
    ''' sends it as a nil element rather than omitting it, and the reply is one string element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindSoftwarePackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVersion As String) As <System.Xml.Serialization.XmlElementAttribute("FindSoftwarePackageReturn", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("FindSoftwarePackage", New Object() {sessionId, softwarePackageName, softwarePackageVersion})
        ' The reply is a single string. A nil reply comes back as Nothing, so callers should check
        ' for Nothing before use.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginFindSoftwarePackage(ByVal sessionId As String, ByVal softwarePackageName As String, ByVal softwarePackageVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("FindSoftwarePackage", New Object() {sessionId, softwarePackageName, softwarePackageVersion}, callback, asyncState)
    End Function
    
    Public Function EndFindSoftwarePackage(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same result handling as the blocking lookup. A failed call throws from EndInvoke, so
        ' this line is reached only on success.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub FindSoftwarePackageAsync(ByVal sessionId As String, ByVal softwarePackageName As String, ByVal softwarePackageVersion As String)
        Me.FindSoftwarePackageAsync(sessionId, softwarePackageName, softwarePackageVersion, Nothing)
    End Sub
    
    Public Overloads Sub FindSoftwarePackageAsync(ByVal sessionId As String, ByVal softwarePackageName As String, ByVal softwarePackageVersion As String, ByVal userState As Object)
        ' Lazily stores the completion delegate so that repeated lookups reuse it.
        If (Me.FindSoftwarePackageOperationCompleted Is Nothing) Then
            Me.FindSoftwarePackageOperationCompleted = AddressOf Me.OnFindSoftwarePackageOperationCompleted
        End If
        Me.InvokeAsync("FindSoftwarePackage", New Object() {sessionId, softwarePackageName, softwarePackageVersion}, Me.FindSoftwarePackageOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindSoftwarePackageOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindSoftwarePackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the Results array, so handlers read the found string from
            ' index 0 through those args.
            RaiseEvent FindSoftwarePackageCompleted(Me, New FindSoftwarePackageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' softwarePackagePropertiesRequired is sent alongside the package id as its own element. The
    ''' reply deserializes into one SoftwarePackageProperties object, or Nothing if the return
    ''' element is nil.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageReturn", IsNullable:=true)> SoftwarePackageProperties
        Dim results() As Object = Me.Invoke("GetSoftwarePackage", New Object() {sessionId, softwarePackageId, softwarePackagePropertiesRequired})
        ' CType is a reference cast here. XmlSerializer has already built the
        ' SoftwarePackageProperties instance from the return element, so no conversion takes
        ' place.
        Return CType(results(0),SoftwarePackageProperties)
    End Function
    
    Public Function BeginGetSoftwarePackage(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackage", New Object() {sessionId, softwarePackageId, softwarePackagePropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The End form must be given the IAsyncResult from BeginGetSoftwarePackage. EndInvoke rethrows
    ''' any fault before the cast.
    ''' </summary>
    Public Function EndGetSoftwarePackage(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProperties)
    End Function
    
    Public Overloads Sub GetSoftwarePackageAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired)
        Me.GetSoftwarePackageAsync(sessionId, softwarePackageId, softwarePackagePropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal userState As Object)
        ' Same once-per-instance delegate caching as the other operations. This field is used only
        ' for GetSoftwarePackage completions.
        If (Me.GetSoftwarePackageOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageOperationCompleted = AddressOf Me.OnGetSoftwarePackageOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackage", New Object() {sessionId, softwarePackageId, softwarePackagePropertiesRequired}, Me.GetSoftwarePackageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed GetSoftwarePackageCompletedEventArgs receives the Results array, so the
            ' properties object travels to handlers at index 0.
            RaiseEvent GetSoftwarePackageCompleted(Me, New GetSoftwarePackageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the creation properties as one nullable element and receives one string element. The
    ''' blocking call throws on a SOAP fault.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwarePackageProperties As CreateSoftwarePackageProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateSoftwarePackageReturn", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("CreateSoftwarePackage", New Object() {sessionId, createSoftwarePackageProperties})
        ' A nil return element gives Nothing, so a successful call can still produce no string.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateSoftwarePackage(ByVal sessionId As String, ByVal createSoftwarePackageProperties As CreateSoftwarePackageProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwarePackage", New Object() {sessionId, createSoftwarePackageProperties}, callback, asyncState)
    End Function
    
    Public Function EndCreateSoftwarePackage(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows any failure from the create call before the string is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSoftwarePackageAsync(ByVal sessionId As String, ByVal createSoftwarePackageProperties As CreateSoftwarePackageProperties)
        Me.CreateSoftwarePackageAsync(sessionId, createSoftwarePackageProperties, Nothing)
    End Sub
    
    Public Overloads Sub CreateSoftwarePackageAsync(ByVal sessionId As String, ByVal createSoftwarePackageProperties As CreateSoftwarePackageProperties, ByVal userState As Object)
        ' The delegate is created once and reused, so handlers attached to
        ' CreateSoftwarePackageCompleted see every async create started on this instance.
        If (Me.CreateSoftwarePackageOperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageOperationCompleted = AddressOf Me.OnCreateSoftwarePackageOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePackage", New Object() {sessionId, createSoftwarePackageProperties}, Me.CreateSoftwarePackageOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePackageOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is handed to the typed args, where the returned string is at index
            ' 0.
            RaiseEvent CreateSoftwarePackageCompleted(Me, New CreateSoftwarePackageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same array encoding as the dependency delete: each id becomes a stringElements child of the
    ''' wrapper, and a Nothing array is sent as a nil element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePackages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageIds() As String)
        ' Void operation: the reply has no return element, so only an exception from Invoke shows
        ' that the delete did not complete.
        Me.Invoke("DeleteSoftwarePackages", New Object() {sessionId, softwarePackageIds})
    End Sub
    
    Public Function BeginDeleteSoftwarePackages(ByVal sessionId As String, ByVal softwarePackageIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSoftwarePackages", New Object() {sessionId, softwarePackageIds}, callback, asyncState)
    End Function
    
    Public Sub EndDeleteSoftwarePackages(ByVal asyncResult As System.IAsyncResult)
        ' Call this even though nothing is returned, because it is where a failed delete is
        ' rethrown.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePackagesAsync(ByVal sessionId As String, ByVal softwarePackageIds() As String)
        Me.DeleteSoftwarePackagesAsync(sessionId, softwarePackageIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePackagesAsync(ByVal sessionId As String, ByVal softwarePackageIds() As String, ByVal userState As Object)
        ' Caches the completion delegate on first use. Later deletes reuse it.
        If (Me.DeleteSoftwarePackagesOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePackagesOperationCompleted = AddressOf Me.OnDeleteSoftwarePackagesOperationCompleted
        End If
        Me.InvokeAsync("DeleteSoftwarePackages", New Object() {sessionId, softwarePackageIds}, Me.DeleteSoftwarePackagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwarePackagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the other void operations, this raises plain AsyncCompletedEventArgs and
            ' ignores invokeArgs.Results, so handlers see only the error, the cancel flag and
            ' userState.
            RaiseEvent DeleteSoftwarePackagesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
