' Exposes a set of operations of a remote SOAP web service as client methods on a partial
' SoapHttpClientProtocol proxy, covering software package lists, installed components, manager
' configuration and properties, computer lookups, OS type data and OS installation target lists.
' Each operation appears as a blocking call through Invoke, an IAsyncResult pair through
' BeginInvoke and EndInvoke, and an event-based call through InvokeAsync that ends in a private
' handler raising a Completed event. Every shape packs request values into an object array in the
' operation's parameter order. Replies come back as an object array holding the return value at
' index 0 and any by-reference count at index 1.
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
    Public Overloads Function BeginGetSoftwarePackageList(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal filterArray As ArrayOfSoftwarePackageFilter, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The object array must list the values in the service operation's parameter order,
        ' because the base class maps them by position. The index, numPackagesRequired and
        ' refreshList values are sent unchanged. The method returns at once; the callback runs
        ' when the reply arrives, and asyncState is carried on the returned IAsyncResult for it to
        ' read.
        Return Me.BeginInvoke("GetSoftwarePackageList", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetSoftwarePackageList(ByVal asyncResult As System.IAsyncResult, ByRef totalNumPackages As Long) As SoftwarePackageProperties2()
        ' Takes the IAsyncResult returned by BeginGetSoftwarePackageList. EndInvoke blocks until
        ' the reply is in and rethrows any failure of the call, such as a SOAP fault, so errors
        ' surface here and not in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply array holds the return value at index 0 and the by-reference output at index
        ' 1. A reply of {packages, 250} sets totalNumPackages to 250 before the array is returned.
        ' With Option Strict Off, a Nothing count converts to 0 rather than failing.
        totalNumPackages = CType(results(1),Long)
        ' The cast yields Nothing when the service sent no array, so callers should test the
        ' result before indexing it.
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal filterArray As ArrayOfSoftwarePackageFilter, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean)
        ' Forwards all request values unchanged with Nothing as user state, so a Completed handler
        ' sees UserState as Nothing and cannot tell this call apart from others started the same
        ' way.
        Me.GetSoftwarePackageListAsync(sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal filterArray As ArrayOfSoftwarePackageFilter, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean, ByVal userState As Object)
        ' Builds the completion delegate on the first asynchronous call and keeps it in the field.
        ' Later calls reuse that single delegate instead of creating a new one each time.
        If (Me.GetSoftwarePackageListOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageListOperationCompleted = AddressOf Me.OnGetSoftwarePackageListOperationCompleted
        End If
        ' Returns without waiting. The base class sends the request and later calls
        ' OnGetSoftwarePackageListOperationCompleted with the outcome, in the synchronization
        ' context current at this call. userState comes back in the event arguments, and
        ' CancelAsync can use it to target this call.
        Me.InvokeAsync("GetSoftwarePackageList", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList}, Me.GetSoftwarePackageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageListOperationCompleted(ByVal arg As Object)
        ' GetSoftwarePackageListCompletedEvent is the hidden backing field of the event and is
        ' Nothing while no handler is attached. In that case the result, including any error, is
        ' dropped without notice.
        If (Not (Me.GetSoftwarePackageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base class hands this handler an InvokeCompletedEventArgs, so the cast holds.
            ' Its Results, Error, Cancelled and UserState go into the operation's own
            ' event-argument type, and handlers should check Error and Cancelled before reading
            ' results.
            RaiseEvent GetSoftwarePackageListCompleted(Me, New GetSoftwarePackageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetInstalledComponentsResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInstalledComponents3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("component", IsNullable:=false)> ByVal component() As DsmComponents) As <System.Xml.Serialization.XmlArrayAttribute("getStatus", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("getValues", IsNullable:=false)> ComponentStatus()
        ' Blocks the calling thread until the reply arrives. Invoke finds this method's
        ' serialization settings by the operation name string, so that string must keep matching
        ' the method name. Each DsmComponents entry is sent as one component element, and a
        ' service fault surfaces as an exception.
        Dim results() As Object = Me.Invoke("GetInstalledComponents3", New Object() {sessionId, component})
        ' The return attributes name the reply list getStatus with getValues items. Index 0 holds
        ' that deserialized array, or Nothing when the service marks it nil, as IsNullable allows.
        Return CType(results(0),ComponentStatus())
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetInstalledComponents3(ByVal sessionId As String, ByVal component() As DsmComponents, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same two-value array as GetInstalledComponents3. Both shapes must keep
        ' sessionId first and component second so they produce identical requests.
        Return Me.BeginInvoke("GetInstalledComponents3", New Object() {sessionId, component}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetInstalledComponents3(ByVal asyncResult As System.IAsyncResult) As ComponentStatus()
        ' Reads only index 0, since this operation returns no by-reference outputs; failures of
        ' the call are rethrown by EndInvoke here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ComponentStatus())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInstalledComponents3Async(ByVal sessionId As String, ByVal component() As DsmComponents)
        ' Forwards with Nothing as user state; suits a caller that runs one request at a time and
        ' needs no state back in the handler.
        Me.GetInstalledComponents3Async(sessionId, component, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInstalledComponents3Async(ByVal sessionId As String, ByVal component() As DsmComponents, ByVal userState As Object)
        ' The Nothing test keeps one completion delegate per proxy instance for this operation,
        ' created on its first event-based call.
        If (Me.GetInstalledComponents3OperationCompleted Is Nothing) Then
            Me.GetInstalledComponents3OperationCompleted = AddressOf Me.OnGetInstalledComponents3OperationCompleted
        End If
        ' The array has the same shape and order as in the blocking call, and the delegate field
        ' set just above is the one the base class calls back.
        Me.InvokeAsync("GetInstalledComponents3", New Object() {sessionId, component}, Me.GetInstalledComponents3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInstalledComponents3OperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler listens, so no event-argument object is built
        ' for an outcome nobody reads.
        If (Not (Me.GetInstalledComponents3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInstalledComponents3Completed(Me, New GetInstalledComponents3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagerConfigurationParameterInt(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("params", IsNullable:=false)> ByVal [params]() As ConfigurationParams) As <System.Xml.Serialization.XmlArrayAttribute("configValues", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("value", IsNullable:=false)> ConfigurationParameterValue()
        ' Each ConfigurationParams entry becomes one params element inside the wrapped request. An
        ' empty array sends an empty list, while Nothing is sent as a nil element, as IsNullable
        ' on the parameter allows.
        Dim results() As Object = Me.Invoke("GetManagerConfigurationParameterInt", New Object() {sessionId, [params]})
        ' The reply list configValues is read as ConfigurationParameterValue items named value; a
        ' nil list comes back as Nothing.
        Return CType(results(0),ConfigurationParameterValue())
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetManagerConfigurationParameterInt(ByVal sessionId As String, ByVal [params]() As ConfigurationParams, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Callers must later pass the returned IAsyncResult to
        ' EndGetManagerConfigurationParameterInt to collect the values or learn of a failure.
        Return Me.BeginInvoke("GetManagerConfigurationParameterInt", New Object() {sessionId, [params]}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetManagerConfigurationParameterInt(ByVal asyncResult As System.IAsyncResult) As ConfigurationParameterValue()
        ' Blocks until the reply is in; errors raised during the call are thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ConfigurationParameterValue())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManagerConfigurationParameterIntAsync(ByVal sessionId As String, ByVal [params]() As ConfigurationParams)
        ' Forwards with Nothing as user state to the overload that starts the call.
        Me.GetManagerConfigurationParameterIntAsync(sessionId, [params], Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManagerConfigurationParameterIntAsync(ByVal sessionId As String, ByVal [params]() As ConfigurationParams, ByVal userState As Object)
        ' Creates the completion delegate once per proxy instance and reuses it for later calls.
        If (Me.GetManagerConfigurationParameterIntOperationCompleted Is Nothing) Then
            Me.GetManagerConfigurationParameterIntOperationCompleted = AddressOf Me.OnGetManagerConfigurationParameterIntOperationCompleted
        End If
        ' sessionId and [params] go in the same order as in the blocking call, so all three shapes
        ' send the same message.
        Me.InvokeAsync("GetManagerConfigurationParameterInt", New Object() {sessionId, [params]}, Me.GetManagerConfigurationParameterIntOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManagerConfigurationParameterIntOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the completed call's values and any error are discarded.
        If (Not (Me.GetManagerConfigurationParameterIntCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagerConfigurationParameterIntCompleted(Me, New GetManagerConfigurationParameterIntCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagerProperties(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("props", IsNullable:=true)> ManagerProperties
        ' Sends only the session identifier. The reply element props is read into a single
        ' ManagerProperties object, not an array.
        Dim results() As Object = Me.Invoke("GetManagerProperties", New Object() {sessionId})
        Return CType(results(0),ManagerProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetManagerProperties(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same one-value request as GetManagerProperties and returns before the reply
        ' arrives.
        Return Me.BeginInvoke("GetManagerProperties", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetManagerProperties(ByVal asyncResult As System.IAsyncResult) As ManagerProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns Nothing when the service sends a nil props element, so callers should test
        ' before reading properties.
        Return CType(results(0),ManagerProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManagerPropertiesAsync(ByVal sessionId As String)
        ' Forwards with Nothing as user state.
        Me.GetManagerPropertiesAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManagerPropertiesAsync(ByVal sessionId As String, ByVal userState As Object)
        ' Creates the delegate on first use and reuses it afterwards.
        If (Me.GetManagerPropertiesOperationCompleted Is Nothing) Then
            Me.GetManagerPropertiesOperationCompleted = AddressOf Me.OnGetManagerPropertiesOperationCompleted
        End If
        ' The outcome reaches OnGetManagerPropertiesOperationCompleted, which raises
        ' GetManagerPropertiesCompleted if a handler is attached.
        Me.InvokeAsync("GetManagerProperties", New Object() {sessionId}, Me.GetManagerPropertiesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManagerPropertiesOperationCompleted(ByVal arg As Object)
        ' As with the other operations, a missing handler means the reply is dropped.
        If (Not (Me.GetManagerPropertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagerPropertiesCompleted(Me, New GetManagerPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetComputerSDProperties(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerUUID As String) As <System.Xml.Serialization.XmlElementAttribute("props", IsNullable:=true)> SDProperties
        ' Looks the computer up by computerUUID. GetComputerSDPropertiesByName sends computerName
        ' in its place and reads the same SDProperties reply type, so code that handles one reply
        ' can handle the other.
        Dim results() As Object = Me.Invoke("GetComputerSDProperties", New Object() {sessionId, computerUUID})
        Return CType(results(0),SDProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetComputerSDProperties(ByVal sessionId As String, ByVal computerUUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request array must keep sessionId before computerUUID to match the blocking call.
        Return Me.BeginInvoke("GetComputerSDProperties", New Object() {sessionId, computerUUID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetComputerSDProperties(ByVal asyncResult As System.IAsyncResult) As SDProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A nil props element in the reply gives Nothing here.
        Return CType(results(0),SDProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetComputerSDPropertiesAsync(ByVal sessionId As String, ByVal computerUUID As String)
        ' Forwards with Nothing as user state.
        Me.GetComputerSDPropertiesAsync(sessionId, computerUUID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetComputerSDPropertiesAsync(ByVal sessionId As String, ByVal computerUUID As String, ByVal userState As Object)
        If (Me.GetComputerSDPropertiesOperationCompleted Is Nothing) Then
            Me.GetComputerSDPropertiesOperationCompleted = AddressOf Me.OnGetComputerSDPropertiesOperationCompleted
        End If
        ' The request goes out in the background; completion comes back through the shared
        ' delegate field set just above.
        Me.InvokeAsync("GetComputerSDProperties", New Object() {sessionId, computerUUID}, Me.GetComputerSDPropertiesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetComputerSDPropertiesOperationCompleted(ByVal arg As Object)
        ' The handler list is tested before the arguments are cast, so an unobserved call costs no
        ' extra allocation.
        If (Not (Me.GetComputerSDPropertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetComputerSDPropertiesCompleted(Me, New GetComputerSDPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetComputerSDPropertiesByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerName As String) As <System.Xml.Serialization.XmlElementAttribute("props", IsNullable:=true)> SDProperties
        ' The operation name string selects both the SOAP operation and the local method whose
        ' attributes drive serialization. Renaming either side without the other breaks the call.
        Dim results() As Object = Me.Invoke("GetComputerSDPropertiesByName", New Object() {sessionId, computerName})
        Return CType(results(0),SDProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetComputerSDPropertiesByName(ByVal sessionId As String, ByVal computerName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends computerName in the second slot, mirroring the blocking call.
        Return Me.BeginInvoke("GetComputerSDPropertiesByName", New Object() {sessionId, computerName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetComputerSDPropertiesByName(ByVal asyncResult As System.IAsyncResult) As SDProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the same SDProperties type as the UUID-based lookup, or Nothing for a nil reply.
        Return CType(results(0),SDProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetComputerSDPropertiesByNameAsync(ByVal sessionId As String, ByVal computerName As String)
        ' Forwards with Nothing as user state.
        Me.GetComputerSDPropertiesByNameAsync(sessionId, computerName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetComputerSDPropertiesByNameAsync(ByVal sessionId As String, ByVal computerName As String, ByVal userState As Object)
        ' Creates the completion delegate once per proxy instance.
        If (Me.GetComputerSDPropertiesByNameOperationCompleted Is Nothing) Then
            Me.GetComputerSDPropertiesByNameOperationCompleted = AddressOf Me.OnGetComputerSDPropertiesByNameOperationCompleted
        End If
        Me.InvokeAsync("GetComputerSDPropertiesByName", New Object() {sessionId, computerName}, Me.GetComputerSDPropertiesByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetComputerSDPropertiesByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetComputerSDPropertiesByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw Results array to GetComputerSDPropertiesByNameCompletedEventArgs
            ' together with the error, cancel flag and user state.
            RaiseEvent GetComputerSDPropertiesByNameCompleted(Me, New GetComputerSDPropertiesByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSTypesXML(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("elements", IsNullable:=false)> ByVal classIds() As Integer) As <System.Xml.Serialization.XmlElementAttribute("osTypesXML", IsNullable:=true)> String
        ' Each entry of classIds is serialized as one elements item. The service answers with one
        ' string holding XML, which the caller has to parse itself.
        Dim results() As Object = Me.Invoke("GetOSTypesXML", New Object() {sessionId, classIds})
        ' The cast only narrows the Object reference; a nil osTypesXML element yields Nothing, not
        ' an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetOSTypesXML(ByVal sessionId As String, ByVal classIds() As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends classIds in the same position as the blocking call.
        Return Me.BeginInvoke("GetOSTypesXML", New Object() {sessionId, classIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetOSTypesXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the XML text exactly as received, with no parsing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSTypesXMLAsync(ByVal sessionId As String, ByVal classIds() As Integer)
        ' Forwards with Nothing as user state.
        Me.GetOSTypesXMLAsync(sessionId, classIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSTypesXMLAsync(ByVal sessionId As String, ByVal classIds() As Integer, ByVal userState As Object)
        If (Me.GetOSTypesXMLOperationCompleted Is Nothing) Then
            Me.GetOSTypesXMLOperationCompleted = AddressOf Me.OnGetOSTypesXMLOperationCompleted
        End If
        ' The outcome arrives at OnGetOSTypesXMLOperationCompleted through the delegate field set
        ' just above.
        Me.InvokeAsync("GetOSTypesXML", New Object() {sessionId, classIds}, Me.GetOSTypesXMLOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSTypesXMLOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the XML reply and any error are dropped.
        If (Not (Me.GetOSTypesXMLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOSTypesXMLCompleted(Me, New GetOSTypesXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetComputerByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerHostName As String, ByVal noOfComputers As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByRef totalNoOfComputersFound As Long) As <System.Xml.Serialization.XmlArrayAttribute("computerArray", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerPropertiesArray", IsNullable:=false)> ComputerProperties()
        ' Sends four request values; totalNoOfComputersFound is not part of the request array and
        ' is filled only from the reply.
        Dim results() As Object = Me.Invoke("GetComputerByName", New Object() {sessionId, computerHostName, noOfComputers, computerPropertiesRequired})
        ' Sets the count before returning. A reply of {computers, 3} sets totalNoOfComputersFound
        ' to 3 and then returns the array at index 0, so the by-reference argument is set even
        ' when that array is Nothing.
        totalNoOfComputersFound = CType(results(1),Long)
        ' The computerArray reply is read as ComputerProperties items named
        ' computerPropertiesArray.
        Return CType(results(0),ComputerProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetComputerByName(ByVal sessionId As String, ByVal computerHostName As String, ByVal noOfComputers As Long, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' noOfComputers and computerPropertiesRequired pass straight through. The count output is
        ' not supplied here but comes from EndGetComputerByName.
        Return Me.BeginInvoke("GetComputerByName", New Object() {sessionId, computerHostName, noOfComputers, computerPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetComputerByName(ByVal asyncResult As System.IAsyncResult, ByRef totalNoOfComputersFound As Long) As ComputerProperties()
        ' Uses the same layout as the blocking call: results(1) goes to the by-reference count and
        ' results(0) is returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A Nothing count becomes 0 under Option Strict Off.
        totalNoOfComputersFound = CType(results(1),Long)
        Return CType(results(0),ComputerProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetComputerByNameAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal noOfComputers As Long, ByVal computerPropertiesRequired As ComputerPropertiesRequired)
        ' Forwards with Nothing as user state; handlers read the count from the event arguments
        ' rather than from a by-reference parameter.
        Me.GetComputerByNameAsync(sessionId, computerHostName, noOfComputers, computerPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetComputerByNameAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal noOfComputers As Long, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it for later calls.
        If (Me.GetComputerByNameOperationCompleted Is Nothing) Then
            Me.GetComputerByNameOperationCompleted = AddressOf Me.OnGetComputerByNameOperationCompleted
        End If
        ' Sends the same four values as the blocking call, in the same order.
        Me.InvokeAsync("GetComputerByName", New Object() {sessionId, computerHostName, noOfComputers, computerPropertiesRequired}, Me.GetComputerByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetComputerByNameOperationCompleted(ByVal arg As Object)
        ' An unobserved call raises nothing, so its count and array are lost.
        If (Not (Me.GetComputerByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetComputerByNameCompleted(Me, New GetComputerByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSIMTargetList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootServerName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimTargetFilterArray", IsNullable:=false)> ByVal filterArray() As OSIMTargetFilter2, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY2, ByVal sortAscending As Boolean, ByVal index As Long, ByVal noOfTargetsRequired As Long, ByVal refreshList As Boolean, ByRef totalNumberOfTargets As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfOSIMTargets", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("props", IsNullable:=false)> OSIMTargetProperties2()
        ' Sends ten request values in the operation's parameter order. isBootServerSupplied
        ' travels beside bootServerName as a separate flag. filterArray, matchAll, sortProperty,
        ' sortAscending, index, noOfTargetsRequired and refreshList are passed as given, since
        ' this method does no filtering, sorting or paging itself.
        Dim results() As Object = Me.Invoke("GetOSIMTargetList", New Object() {sessionId, isBootServerSupplied, bootServerName, filterArray, matchAll, sortProperty, sortAscending, index, noOfTargetsRequired, refreshList})
        ' A reply of {targets, 40} sets totalNumberOfTargets to 40 before the target array is
        ' returned.
        totalNumberOfTargets = CType(results(1),Long)
        ' Each props item of arrayOfOSIMTargets becomes an OSIMTargetProperties2 entry; a nil list
        ' gives Nothing.
        Return CType(results(0),OSIMTargetProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetOSIMTargetList(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filterArray() As OSIMTargetFilter2, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY2, ByVal sortAscending As Boolean, ByVal index As Long, ByVal noOfTargetsRequired As Long, ByVal refreshList As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must keep the same ten-value order as GetOSIMTargetList, or values would be sent in the
        ' wrong slots.
        Return Me.BeginInvoke("GetOSIMTargetList", New Object() {sessionId, isBootServerSupplied, bootServerName, filterArray, matchAll, sortProperty, sortAscending, index, noOfTargetsRequired, refreshList}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetOSIMTargetList(ByVal asyncResult As System.IAsyncResult, ByRef totalNumberOfTargets As Long) As OSIMTargetProperties2()
        ' Blocks until the reply is in and rethrows any failure of the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Fills the by-reference total from index 1 before returning the array from index 0.
        totalNumberOfTargets = CType(results(1),Long)
        Return CType(results(0),OSIMTargetProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSIMTargetListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filterArray() As OSIMTargetFilter2, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY2, ByVal sortAscending As Boolean, ByVal index As Long, ByVal noOfTargetsRequired As Long, ByVal refreshList As Boolean)
        ' Forwards all ten request values unchanged, with Nothing as user state, to the overload
        ' that takes userState.
        Me.GetOSIMTargetListAsync(sessionId, isBootServerSupplied, bootServerName, filterArray, matchAll, sortProperty, sortAscending, index, noOfTargetsRequired, refreshList, Nothing)
    End Sub
    
End Class
