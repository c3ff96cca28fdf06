' Calls remote SOAP operations from a client proxy that works with OS installation targets and
' software packages and their procedures. Each operation can be called in three ways. The blocking
' method sends the request through Invoke and reads the reply from the returned array. A Begin/End
' pair wraps BeginInvoke and EndInvoke. Event-based Async overloads call InvokeAsync with a
' completion delegate that is created once and stored in a field, and that delegate raises a
' matching Completed event. Every path packs the arguments into an Object array in the same order
' as the SOAP method's parameters, so the request serializer can map them by position.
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
    Public Overloads Sub GetOSIMTargetListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filterArray() As OSIMTargetFilter2, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY2, ByVal sortAscending As Boolean, ByVal index As Long, ByVal noOfTargetsRequired As Long, ByVal refreshList As Boolean, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous call and kept in the field,
        ' so every later call reuses the same delegate instead of allocating a new one each time.
        If (Me.GetOSIMTargetListOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions are always reported through this
            ' proxy's own event.
            Me.GetOSIMTargetListOperationCompleted = AddressOf Me.OnGetOSIMTargetListOperationCompleted
        End If
        ' The string must be the name of a method of this class that carries the SOAP method
        ' attribute, because the protocol looks up the request mapping by that name. The array
        ' must list the arguments in that method's parameter order, ten here, and userState is not
        ' part of the request.
        Me.InvokeAsync("GetOSIMTargetList", New Object() {sessionId, isBootServerSupplied, bootServerName, filterArray, matchAll, sortProperty, sortAscending, index, noOfTargetsRequired, refreshList}, Me.GetOSIMTargetListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this when the request finishes, succeeds, fails or is cancelled. It posts
    ''' the call through the synchronization context captured at start, so handlers can touch UI
    ''' objects that belong to the starting thread.
    ''' </summary>
    Private Sub OnGetOSIMTargetListOperationCompleted(ByVal arg As Object)
        ' Visual Basic stores an event's handlers in a hidden field named after the event plus
        ' "Event". Checking that field skips building event arguments when nobody has subscribed,
        ' and the result is then dropped silently.
        If (Not (Me.GetOSIMTargetListCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs here, so the cast cannot fail
            ' for callbacks that come from this class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed to the typed event arguments together with Error,
            ' Cancelled and UserState, so a handler can see the reply values or the failure from a
            ' single object.
            RaiseEvent GetOSIMTargetListCompleted(Me, New GetOSIMTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOSInstallationParameters(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("params", IsNullable:=false)> ByVal arrParams() As OSIMParameters)
        ' This operation returns nothing, so the array from Invoke is discarded. A SOAP fault from
        ' the server comes back as a SoapException thrown from this line, and a transport failure
        ' surfaces as its own exception.
        Me.Invoke("SetOSInstallationParameters", New Object() {sessionId, osimTargetMACAddress, arrParams})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetOSInstallationParameters(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal arrParams() As OSIMParameters, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once, without waiting for the reply. The caller must later pass the returned
        ' IAsyncResult to EndSetOSInstallationParameters to finish the call and to see any fault.
        Return Me.BeginInvoke("SetOSInstallationParameters", New Object() {sessionId, osimTargetMACAddress, arrParams}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetOSInstallationParameters(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the request has finished if it has not yet done so, then rethrows any
        ' fault. Its returned array is ignored because the operation has no outputs.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParametersAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal arrParams() As OSIMParameters)
        ' Sends Nothing as userState. The Completed event then reports Nothing as UserState, so a
        ' handler cannot tell overlapping calls apart by that value.
        Me.SetOSInstallationParametersAsync(sessionId, osimTargetMACAddress, arrParams, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParametersAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal arrParams() As OSIMParameters, ByVal userState As Object)
        ' The same lazy, one-time creation of the delegate as for the other operations, kept in
        ' the field that belongs to this operation only.
        If (Me.SetOSInstallationParametersOperationCompleted Is Nothing) Then
            Me.SetOSInstallationParametersOperationCompleted = AddressOf Me.OnSetOSInstallationParametersOperationCompleted
        End If
        ' The three arguments go in the same order as in the blocking SetOSInstallationParameters
        ' call. If that order differs, the server receives the values under the wrong element
        ' names.
        Me.InvokeAsync("SetOSInstallationParameters", New Object() {sessionId, osimTargetMACAddress, arrParams}, Me.SetOSInstallationParametersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion handler for SetOSInstallationParameters. It follows the same pattern as the
    ''' handler for GetOSIMTargetList.
    ''' </summary>
    Private Sub OnSetOSInstallationParametersOperationCompleted(ByVal arg As Object)
        ' The handler does nothing when there are no subscribers, so errors from an unobserved
        ' call are not reported anywhere.
        If (Not (Me.SetOSInstallationParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result comes back, so the plain AsyncCompletedEventArgs is enough. It carries
            ' only the error, the cancel flag and the caller's state.
            RaiseEvent SetOSInstallationParametersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOSInstallationParametersByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetComputerLabel As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("params", IsNullable:=false)> ByVal arrParams() As OSIMParameters)
        ' Identical to SetOSInstallationParameters except that the second argument is a computer
        ' label instead of a MAC address string. The same arrParams array shape is sent under the
        ' "params" item name.
        Me.Invoke("SetOSInstallationParametersByName", New Object() {sessionId, osimTargetComputerLabel, arrParams})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetOSInstallationParametersByName(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal arrParams() As OSIMParameters, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the label variant's arguments in the same three-element order. The result must be
        ' finished with EndSetOSInstallationParametersByName.
        Return Me.BeginInvoke("SetOSInstallationParametersByName", New Object() {sessionId, osimTargetComputerLabel, arrParams}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetOSInstallationParametersByName(ByVal asyncResult As System.IAsyncResult)
        ' Waits for completion and rethrows any fault. There is no return value to extract.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParametersByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal arrParams() As OSIMParameters)
        ' The convenience overload with no userState, which forwards Nothing as the state.
        Me.SetOSInstallationParametersByNameAsync(sessionId, osimTargetComputerLabel, arrParams, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParametersByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal arrParams() As OSIMParameters, ByVal userState As Object)
        ' The completion delegate for this operation has its own field, so callbacks for the MAC
        ' and label variants never cross.
        If (Me.SetOSInstallationParametersByNameOperationCompleted Is Nothing) Then
            Me.SetOSInstallationParametersByNameOperationCompleted = AddressOf Me.OnSetOSInstallationParametersByNameOperationCompleted
        End If
        ' Starts the label-based request and returns at once. Completion is reported through
        ' OnSetOSInstallationParametersByNameOperationCompleted.
        Me.InvokeAsync("SetOSInstallationParametersByName", New Object() {sessionId, osimTargetComputerLabel, arrParams}, Me.SetOSInstallationParametersByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetOSInstallationParametersByNameCompleted on the captured context, using plain
    ''' completion arguments.
    ''' </summary>
    Private Sub OnSetOSInstallationParametersByNameOperationCompleted(ByVal arg As Object)
        ' The event is skipped when it has no subscribers, as in the other handlers.
        If (Not (Me.SetOSInstallationParametersByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed through unchanged, so handlers can match this completion to the
            ' call that started it.
            RaiseEvent SetOSInstallationParametersByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreatePackage3Response", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackage3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pkgProps As CreateSoftwarePackageProperties3, ByVal sealAfterCreate As Boolean) As <System.Xml.Serialization.XmlElementAttribute("packageId", IsNullable:=true)> String
        ' The response is wrapped in the element "CreatePackage3Response", so the reply element
        ' name differs from the method name and the attribute is needed to match it.
        ' sealAfterCreate is a plain Boolean and is always sent, while a Nothing sessionId or
        ' pkgProps is written as a nil element.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackage3", New Object() {sessionId, pkgProps, sealAfterCreate})
        ' Element 0 holds the packageId return value. The return is declared nullable, so a nil
        ' reply yields Nothing rather than an empty string, and callers should check for it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePackage3(ByVal sessionId As String, ByVal pkgProps As CreateSoftwarePackageProperties3, ByVal sealAfterCreate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the same three values as the blocking call. The package id is obtained later from
        ' EndCreateSoftwarePackage3.
        Return Me.BeginInvoke("CreateSoftwarePackage3", New Object() {sessionId, pkgProps, sealAfterCreate}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePackage3(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows a fault that the server raised during the asynchronous request, so a
        ' failure only becomes visible here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the blocking call, the first result element is the new package id and may be
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackage3Async(ByVal sessionId As String, ByVal pkgProps As CreateSoftwarePackageProperties3, ByVal sealAfterCreate As Boolean)
        ' Forwards to the four-argument overload with Nothing as the state.
        Me.CreateSoftwarePackage3Async(sessionId, pkgProps, sealAfterCreate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackage3Async(ByVal sessionId As String, ByVal pkgProps As CreateSoftwarePackageProperties3, ByVal sealAfterCreate As Boolean, ByVal userState As Object)
        ' The delegate for this operation is created on first use and then reused.
        If (Me.CreateSoftwarePackage3OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackage3OperationCompleted = AddressOf Me.OnCreateSoftwarePackage3OperationCompleted
        End If
        ' Starts the create request. The new id reaches handlers through
        ' CreateSoftwarePackage3CompletedEventArgs, which is built from the raw Results array.
        Me.InvokeAsync("CreateSoftwarePackage3", New Object() {sessionId, pkgProps, sealAfterCreate}, Me.CreateSoftwarePackage3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called on the captured context when the create request ends.
    ''' </summary>
    Private Sub OnCreateSoftwarePackage3OperationCompleted(ByVal arg As Object)
        ' No event arguments are built when there are no subscribers.
        If (Not (Me.CreateSoftwarePackage3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the Results array instead of a string, so the typed event arguments receive
            ' element 0, which holds the id.
            RaiseEvent CreateSoftwarePackage3Completed(Me, New CreateSoftwarePackage3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackage3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProperties As SetSoftwarePackageProperties3, ByVal sealAfterEdit As Boolean)
        ' sealAfterEdit is sent as a required Boolean, while a Nothing property object is
        ' serialized as a nil element. No value comes back, so the returned array is ignored.
        Me.Invoke("SetSoftwarePackage3", New Object() {sessionId, softwarePackageProperties, sealAfterEdit})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwarePackage3(ByVal sessionId As String, ByVal softwarePackageProperties As SetSoftwarePackageProperties3, ByVal sealAfterEdit As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the edit request without blocking. It must be paired with EndSetSoftwarePackage3.
        Return Me.BeginInvoke("SetSoftwarePackage3", New Object() {sessionId, softwarePackageProperties, sealAfterEdit}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwarePackage3(ByVal asyncResult As System.IAsyncResult)
        ' Completes the edit and rethrows any server fault. Nothing is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePackage3Async(ByVal sessionId As String, ByVal softwarePackageProperties As SetSoftwarePackageProperties3, ByVal sealAfterEdit As Boolean)
        ' The overload without state, which passes Nothing so that UserState is Nothing in the
        ' event.
        Me.SetSoftwarePackage3Async(sessionId, softwarePackageProperties, sealAfterEdit, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePackage3Async(ByVal sessionId As String, ByVal softwarePackageProperties As SetSoftwarePackageProperties3, ByVal sealAfterEdit As Boolean, ByVal userState As Object)
        ' The lazy delegate setup for SetSoftwarePackage3 completions.
        If (Me.SetSoftwarePackage3OperationCompleted Is Nothing) Then
            Me.SetSoftwarePackage3OperationCompleted = AddressOf Me.OnSetSoftwarePackage3OperationCompleted
        End If
        ' Sends the three edit arguments in declaration order together with the stored completion
        ' delegate.
        Me.InvokeAsync("SetSoftwarePackage3", New Object() {sessionId, softwarePackageProperties, sealAfterEdit}, Me.SetSoftwarePackage3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion handler for the edit operation.
    ''' </summary>
    Private Sub OnSetSoftwarePackage3OperationCompleted(ByVal arg As Object)
        ' Returns without raising anything when no handler is attached.
        If (Not (Me.SetSoftwarePackage3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The edit returns nothing, so only the error, cancel and state information is
            ' forwarded.
            RaiseEvent SetSoftwarePackage3Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackage3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal packageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3) As <System.Xml.Serialization.XmlElementAttribute("pkgProps", IsNullable:=true)> SoftwarePackageProperties3
        ' Sends the id of the package to read together with the object that says which properties
        ' to return. Each argument may be Nothing and is then sent as a nil element.
        Dim results() As Object = Me.Invoke("GetSoftwarePackage3", New Object() {sessionId, packageId, softwarePackagePropertiesRequired})
        ' Element 0 is the "pkgProps" reply element. The return is nullable, so a nil reply gives
        ' Nothing.
        Return CType(results(0),SoftwarePackageProperties3)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackage3(ByVal sessionId As String, ByVal packageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the read. The property object is obtained from EndGetSoftwarePackage3.
        Return Me.BeginInvoke("GetSoftwarePackage3", New Object() {sessionId, packageId, softwarePackagePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackage3(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties3
        ' Blocks until the reply is in, then rethrows any fault before reading the results.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same cast as in the blocking read, so the result may again be Nothing.
        Return CType(results(0),SoftwarePackageProperties3)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackage3Async(ByVal sessionId As String, ByVal packageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3)
        ' Forwards with Nothing as the state.
        Me.GetSoftwarePackage3Async(sessionId, packageId, softwarePackagePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackage3Async(ByVal sessionId As String, ByVal packageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3, ByVal userState As Object)
        ' Creates the delegate for GetSoftwarePackage3 completions once.
        If (Me.GetSoftwarePackage3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackage3OperationCompleted = AddressOf Me.OnGetSoftwarePackage3OperationCompleted
        End If
        ' The three read arguments are sent in the same order as in the blocking method.
        Me.InvokeAsync("GetSoftwarePackage3", New Object() {sessionId, packageId, softwarePackagePropertiesRequired}, Me.GetSoftwarePackage3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reports the outcome of the read through GetSoftwarePackage3Completed.
    ''' </summary>
    Private Sub OnGetSoftwarePackage3OperationCompleted(ByVal arg As Object)
        ' Skipped when there are no listeners.
        If (Not (Me.GetSoftwarePackage3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes to the typed event arguments, which expose element 0 as
            ' the package properties.
            RaiseEvent GetSoftwarePackage3Completed(Me, New GetSoftwarePackage3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackage3ListResponse", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageList3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal filterArray As ArrayOfSoftwarePackageFilter3, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean, ByRef totalNumPackages As Long) As <System.Xml.Serialization.XmlArrayAttribute("swPkgArray", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProperties", IsNullable:=false)> SoftwarePackageProperties3()
        ' The method name differs from the reply element "GetSoftwarePackage3ListResponse", which
        ' the attribute maps. totalNumPackages is ByRef and is left out of the request array, so
        ' it is an output only and its incoming value is never sent.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageList3", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList})
        ' Output parameters follow the return value in the results array, so the count is at index
        ' 1. For a reply holding two packages and a count of 42, results is {array, 42} and
        ' totalNumPackages becomes 42. A Nothing entry would convert to 0.
        totalNumPackages = CType(results(1),Long)
        ' Element 0 is the "swPkgArray" list. It is nullable, so callers must handle Nothing as
        ' well as an empty array.
        Return CType(results(0),SoftwarePackageProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageList3(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3, ByVal filterArray As ArrayOfSoftwarePackageFilter3, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same nine request values in the same order as the blocking call. The count cannot be
        ' returned here and comes from EndGetSoftwarePackageList3.
        Return Me.BeginInvoke("GetSoftwarePackageList3", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageList3(ByVal asyncResult As System.IAsyncResult, ByRef totalNumPackages As Long) As SoftwarePackageProperties3()
        ' Waits for completion and rethrows any fault. After that, both outputs are read from the
        ' one results array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 1 holds the count, as in the blocking call. This ByRef parameter is the only way
        ' the asynchronous Begin/End path returns it.
        totalNumPackages = CType(results(1),Long)
        ' Returns the package array from index 0, which may be Nothing.
        Return CType(results(0),SoftwarePackageProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageList3Async(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3, ByVal filterArray As ArrayOfSoftwarePackageFilter3, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean)
        ' Forwards all nine request values with Nothing as the state. The event-based path has no
        ' ByRef count, so the count can only reach handlers through the event arguments.
        Me.GetSoftwarePackageList3Async(sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageList3Async(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired3, ByVal filterArray As ArrayOfSoftwarePackageFilter3, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean, ByVal userState As Object)
        ' The lazy delegate setup for the list operation.
        If (Me.GetSoftwarePackageList3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageList3OperationCompleted = AddressOf Me.OnGetSoftwarePackageList3OperationCompleted
        End If
        ' Starts the list request. The count and the array come back together in Results, which is
        ' handed to the completion event.
        Me.InvokeAsync("GetSoftwarePackageList3", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList}, Me.GetSoftwarePackageList3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetSoftwarePackageList3Completed when the list request ends.
    ''' </summary>
    Private Sub OnGetSoftwarePackageList3OperationCompleted(ByVal arg As Object)
        ' Does nothing without subscribers, so an unobserved list result is dropped.
        If (Not (Me.GetSoftwarePackageList3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array, with the list at index 0 and the count at index 1, is
            ' handed to the typed event arguments.
            RaiseEvent GetSoftwarePackageList3Completed(Me, New GetSoftwarePackageList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageProcedure3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3) As <System.Xml.Serialization.XmlElementAttribute("softwarePackageProcedureUUID", IsNullable:=true)> String
        ' Sends the procedure properties and returns the UUID of the new procedure, read from the
        ' "softwarePackageProcedureUUID" element.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureProperties})
        ' The UUID element is nullable, so a nil reply gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePackageProcedure3(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts procedure creation. The UUID is obtained later from
        ' EndCreateSoftwarePackageProcedure3.
        Return Me.BeginInvoke("CreateSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePackageProcedure3(ByVal asyncResult As System.IAsyncResult) As String
        ' Completes the call and rethrows any fault before the UUID is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the UUID from index 0, or Nothing if the reply was nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3)
        ' The overload without state, which passes Nothing as userState.
        Me.CreateSoftwarePackageProcedure3Async(sessionId, softwarePackageProcedureProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3, ByVal userState As Object)
        ' Creates the completion delegate for this operation once.
        If (Me.CreateSoftwarePackageProcedure3OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedure3OperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedure3OperationCompleted
        End If
        ' Two request values, in the same order as the blocking method.
        Me.InvokeAsync("CreateSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureProperties}, Me.CreateSoftwarePackageProcedure3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reports the end of procedure creation through its own Completed event.
    ''' </summary>
    Private Sub OnCreateSoftwarePackageProcedure3OperationCompleted(ByVal arg As Object)
        ' No event is raised when there are no subscribers.
        If (Not (Me.CreateSoftwarePackageProcedure3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes to the typed arguments, which carry the new procedure's UUID.
            RaiseEvent CreateSoftwarePackageProcedure3Completed(Me, New CreateSoftwarePackageProcedure3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateAddedSoftwarePackageProcedure3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String) As <System.Xml.Serialization.XmlElementAttribute("softwarePackageProcedureUUID", IsNullable:=true)> String
        ' Like CreateSoftwarePackageProcedure3 but with a third value, sourcePath, appended last.
        ' The order must stay sessionId, properties, sourcePath so that the values match the
        ' request's element sequence.
        Dim results() As Object = Me.Invoke("CreateAddedSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath})
        ' The reply element name is the same as for CreateSoftwarePackageProcedure3, so this
        ' returns a UUID string or Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateAddedSoftwarePackageProcedure3(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3, ByVal sourcePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the three values in the blocking call's order. The UUID is obtained from
        ' EndCreateAddedSoftwarePackageProcedure3.
        Return Me.BeginInvoke("CreateAddedSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateAddedSoftwarePackageProcedure3(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the call completes and rethrows any server fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the UUID from index 0, which may be Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateAddedSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3, ByVal sourcePath As String)
        ' Passes Nothing as userState, as the other short overloads do, so completions report
        ' Nothing as their state.
        Me.CreateAddedSoftwarePackageProcedure3Async(sessionId, softwarePackageProcedureProperties, sourcePath, Nothing)
    End Sub
    
End Class
