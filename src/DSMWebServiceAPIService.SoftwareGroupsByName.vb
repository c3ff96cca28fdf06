' Exposes remote operations on software packages, software groups and install jobs as SOAP calls,
' using the inherited SoapHttpClientProtocol machinery. Each operation comes in up to four forms:
' a blocking call through Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and an
' event-based Async form. The Async form runs InvokeAsync and reports back through a private
' completion handler, which raises a public Completed event. Every form passes the same arguments
' in the same order as an Object array, and the operation name string links each call to the
' attributed synchronous method whose metadata drives the XML serialization. Operations that
' return a value take it from element 0 of the results array.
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
    ''' Completes an asynchronous ImportSoftwarePackageByName call. EndInvoke blocks until the reply
    ''' arrives and rethrows any fault or transport error, so those exceptions surface here rather
    ''' than at the call that started the request. The string result is element 0 of the results
    ''' array, converted with CType, so a nil reply comes back as Nothing.
    ''' </summary>
    Public Overloads Function EndImportSoftwarePackageByName(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so the completion event carries no
    ''' caller token that could tell concurrent calls apart.
    ''' </summary>
    Public Overloads Sub ImportSoftwarePackageByNameAsync(ByVal sessionId As String, ByVal importSoftwarePackagePropertiesByName As ImportSoftwarePackagePropertiesByName)
        Me.ImportSoftwarePackageByNameAsync(sessionId, importSoftwarePackagePropertiesByName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form: the request runs in the background and
    ''' ImportSoftwarePackageByNameCompleted fires when it ends. InvokeAsync captures the caller's
    ''' synchronization context, so when called from a UI thread the event is raised back on that
    ''' thread. userState identifies this call in the event args and for CancelAsync; reusing a
    ''' non-null userState while a call using it is still pending makes InvokeAsync throw.
    ''' </summary>
    Public Overloads Sub ImportSoftwarePackageByNameAsync(ByVal sessionId As String, ByVal importSoftwarePackagePropertiesByName As ImportSoftwarePackagePropertiesByName, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in the field, so later calls
        ' reuse it instead of allocating a new delegate each time.
        If (Me.ImportSoftwarePackageByNameOperationCompleted Is Nothing) Then
            Me.ImportSoftwarePackageByNameOperationCompleted = AddressOf Me.OnImportSoftwarePackageByNameOperationCompleted
        End If
        ' The order of the argument array must match the parameter order of the synchronous method
        ' with this name, because the base class serializes the values by position against that
        ' method's metadata.
        Me.InvokeAsync("ImportSoftwarePackageByName", New Object() {sessionId, importSoftwarePackagePropertiesByName}, Me.ImportSoftwarePackageByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, with arg being the InvokeCompletedEventArgs supplied by the
    ''' base class. Checking the event's hidden backing field (the event name with Event appended)
    ''' skips the cast and the allocation of event args when no handler is attached.
    ''' </summary>
    Private Sub OnImportSoftwarePackageByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.ImportSoftwarePackageByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is passed on even when Error is set or the call was cancelled, so
            ' handlers should check those two values before reading the result.
            RaiseEvent ImportSoftwarePackageByNameCompleted(Me, New ImportSoftwarePackageByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Literal, Wrapped document style: the arguments travel inside one request element named after
    ''' the operation, and the reply must arrive in an element named
    ''' RepositionSoftwarePackageProcedureResponseByName in the given namespace. That response name
    ''' does not follow the usual operation-name-plus-Response pattern, so it has to match the
    ''' server exactly or the reply cannot be deserialized.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="RepositionSoftwarePackageProcedureResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RepositionSoftwarePackageProcedureByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedure As SoftwarePackageProcedure, ByVal repositionNumber As Long)
        ' IsNullable on the reference parameters sends Nothing as an explicit nil element instead
        ' of dropping it. repositionNumber is a Long, serialized as xsd:long, and can never be
        ' nil. No results are read because the operation returns nothing.
        Me.Invoke("RepositionSoftwarePackageProcedureByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedure, repositionNumber})
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking and returns the IAsyncResult that must later be passed to
    ''' EndRepositionSoftwarePackageProcedureByName. If a callback is given, it runs when the reply
    ''' arrives and receives that same IAsyncResult.
    ''' </summary>
    Public Function BeginRepositionSoftwarePackageProcedureByName(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedure As SoftwarePackageProcedure, ByVal repositionNumber As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RepositionSoftwarePackageProcedureByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedure, repositionNumber}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Although nothing is returned, calling this is the only way to see a fault from a call
    ''' started with the Begin method, because EndInvoke rethrows it.
    ''' </summary>
    Public Sub EndRepositionSoftwarePackageProcedureByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Shorthand for the five-argument overload with no userState.
    ''' </summary>
    Public Overloads Sub RepositionSoftwarePackageProcedureByNameAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedure As SoftwarePackageProcedure, ByVal repositionNumber As Long)
        Me.RepositionSoftwarePackageProcedureByNameAsync(sessionId, softwarePackageProcedureGroupName, softwarePackageProcedure, repositionNumber, Nothing)
    End Sub
    
    Public Overloads Sub RepositionSoftwarePackageProcedureByNameAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedure As SoftwarePackageProcedure, ByVal repositionNumber As Long, ByVal userState As Object)
        If (Me.RepositionSoftwarePackageProcedureByNameOperationCompleted Is Nothing) Then
            Me.RepositionSoftwarePackageProcedureByNameOperationCompleted = AddressOf Me.OnRepositionSoftwarePackageProcedureByNameOperationCompleted
        End If
        Me.InvokeAsync("RepositionSoftwarePackageProcedureByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedure, repositionNumber}, Me.RepositionSoftwarePackageProcedureByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The operation returns no value, so plain AsyncCompletedEventArgs is raised with only Error,
    ''' Cancelled and UserState; invokeArgs.Results is not forwarded.
    ''' </summary>
    Private Sub OnRepositionSoftwarePackageProcedureByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.RepositionSoftwarePackageProcedureByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RepositionSoftwarePackageProcedureByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' softwareGroupNames is written as a nillable wrapper element whose items are each named
    ''' stringElements. Nothing produces a nil wrapper, while an empty array produces a wrapper with
    ''' no items, so these two cases reach the server as different XML.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="LinkSoftwareGroupsToSoftwarePackageGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSoftwareGroupsToSoftwarePackageGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwareGroupNames() As String)
        Me.Invoke("LinkSoftwareGroupsToSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwareGroupNames})
    End Sub
    
    ''' <summary>
    ''' Uses the same argument order as the synchronous call. The returned IAsyncResult must be
    ''' passed to EndLinkSoftwareGroupsToSoftwarePackageGroupByName to finish the call and surface
    ''' any error.
    ''' </summary>
    Public Function BeginLinkSoftwareGroupsToSoftwarePackageGroupByName(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwareGroupNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LinkSoftwareGroupsToSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwareGroupNames}, callback, asyncState)
    End Function
    
    Public Sub EndLinkSoftwareGroupsToSoftwarePackageGroupByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub LinkSoftwareGroupsToSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwareGroupNames() As String)
        Me.LinkSoftwareGroupsToSoftwarePackageGroupByNameAsync(sessionId, softwarePackageGroupName, softwareGroupNames, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is reported through LinkSoftwareGroupsToSoftwarePackageGroupByNameCompleted, and
    ''' a pending call can be identified or cancelled through its userState.
    ''' </summary>
    Public Overloads Sub LinkSoftwareGroupsToSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwareGroupNames() As String, ByVal userState As Object)
        If (Me.LinkSoftwareGroupsToSoftwarePackageGroupByNameOperationCompleted Is Nothing) Then
            Me.LinkSoftwareGroupsToSoftwarePackageGroupByNameOperationCompleted = AddressOf Me.OnLinkSoftwareGroupsToSoftwarePackageGroupByNameOperationCompleted
        End If
        Me.InvokeAsync("LinkSoftwareGroupsToSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwareGroupNames}, Me.LinkSoftwareGroupsToSoftwarePackageGroupByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkSoftwareGroupsToSoftwarePackageGroupByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkSoftwareGroupsToSoftwarePackageGroupByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LinkSoftwareGroupsToSoftwarePackageGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mirrors the link operation: the same three arguments and the same stringElements array
    ''' encoding, but a different operation name and the response element
    ''' UnlinkSoftwareGroupsFromSoftwarePackageGroupResponseByName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnlinkSoftwareGroupsFromSoftwarePackageGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSoftwareGroupsFromSoftwarePackageGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwareGroupNames() As String)
        Me.Invoke("UnlinkSoftwareGroupsFromSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwareGroupNames})
    End Sub
    
    Public Function BeginUnlinkSoftwareGroupsFromSoftwarePackageGroupByName(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwareGroupNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UnlinkSoftwareGroupsFromSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwareGroupNames}, callback, asyncState)
    End Function
    
    Public Sub EndUnlinkSoftwareGroupsFromSoftwarePackageGroupByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwareGroupNames() As String)
        Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameAsync(sessionId, softwarePackageGroupName, softwareGroupNames, Nothing)
    End Sub
    
    Public Overloads Sub UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwareGroupNames() As String, ByVal userState As Object)
        If (Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameOperationCompleted Is Nothing) Then
            Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameOperationCompleted = AddressOf Me.OnUnlinkSoftwareGroupsFromSoftwarePackageGroupByNameOperationCompleted
        End If
        Me.InvokeAsync("UnlinkSoftwareGroupsFromSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwareGroupNames}, Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AsyncCompletedEventArgs because the unlink operation returns no value.
    ''' </summary>
    Private Sub OnUnlinkSoftwareGroupsFromSoftwarePackageGroupByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return value is read from an element named softwareGroupId, as set by the
    ''' XmlElementAttribute on the return type, and IsNullable lets a nil element come back as
    ''' Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwareGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwareGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentSoftwarePackageGroupName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties) As <System.Xml.Serialization.XmlElementAttribute("softwareGroupId", IsNullable:=true)> String
        ' With no ByRef parameters, Invoke returns a one-slot array holding only the return value.
        ' For example, a reply whose softwareGroupId element contains 42 yields results = {"42"},
        ' and the method returns "42".
        Dim results() As Object = Me.Invoke("CreateSoftwareGroupByName", New Object() {sessionId, parentSoftwarePackageGroupName, createSoftwareGroupProperties})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateSoftwareGroupByName(ByVal sessionId As String, ByVal parentSoftwarePackageGroupName As String, ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwareGroupByName", New Object() {sessionId, parentSoftwarePackageGroupName, createSoftwareGroupProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Applies the same extraction as the synchronous form to the array produced by EndInvoke.
    ''' </summary>
    Public Function EndCreateSoftwareGroupByName(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSoftwareGroupByNameAsync(ByVal sessionId As String, ByVal parentSoftwarePackageGroupName As String, ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties)
        Me.CreateSoftwareGroupByNameAsync(sessionId, parentSoftwarePackageGroupName, createSoftwareGroupProperties, Nothing)
    End Sub
    
    ''' <summary>
    ''' The typed event args built in the completion handler receive the results array, so the new
    ''' group identifier also reaches event handlers.
    ''' </summary>
    Public Overloads Sub CreateSoftwareGroupByNameAsync(ByVal sessionId As String, ByVal parentSoftwarePackageGroupName As String, ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties, ByVal userState As Object)
        If (Me.CreateSoftwareGroupByNameOperationCompleted Is Nothing) Then
            Me.CreateSoftwareGroupByNameOperationCompleted = AddressOf Me.OnCreateSoftwareGroupByNameOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwareGroupByName", New Object() {sessionId, parentSoftwarePackageGroupName, createSoftwareGroupProperties}, Me.CreateSoftwareGroupByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwareGroupByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwareGroupByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateSoftwareGroupByNameCompleted(Me, New CreateSoftwareGroupByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' isRecursive is a Boolean sent as an xsd:boolean element and is never nil; only the session
    ''' and group name strings are nillable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteSoftwareGroupsResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwareGroupsByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareGroupName As String, ByVal isRecursive As Boolean)
        Me.Invoke("DeleteSoftwareGroupsByName", New Object() {sessionId, softwareGroupName, isRecursive})
    End Sub
    
    Public Function BeginDeleteSoftwareGroupsByName(ByVal sessionId As String, ByVal softwareGroupName As String, ByVal isRecursive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSoftwareGroupsByName", New Object() {sessionId, softwareGroupName, isRecursive}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of a call started by BeginDeleteSoftwareGroupsByName.
    ''' </summary>
    Public Sub EndDeleteSoftwareGroupsByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub DeleteSoftwareGroupsByNameAsync(ByVal sessionId As String, ByVal softwareGroupName As String, ByVal isRecursive As Boolean)
        Me.DeleteSoftwareGroupsByNameAsync(sessionId, softwareGroupName, isRecursive, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwareGroupsByNameAsync(ByVal sessionId As String, ByVal softwareGroupName As String, ByVal isRecursive As Boolean, ByVal userState As Object)
        If (Me.DeleteSoftwareGroupsByNameOperationCompleted Is Nothing) Then
            Me.DeleteSoftwareGroupsByNameOperationCompleted = AddressOf Me.OnDeleteSoftwareGroupsByNameOperationCompleted
        End If
        Me.InvokeAsync("DeleteSoftwareGroupsByName", New Object() {sessionId, softwareGroupName, isRecursive}, Me.DeleteSoftwareGroupsByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Void operation, so only Error, Cancelled and UserState are forwarded to
    ''' DeleteSoftwareGroupsByNameCompleted handlers.
    ''' </summary>
    Private Sub OnDeleteSoftwareGroupsByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwareGroupsByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteSoftwareGroupsByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' setSoftwareGroupProperties is serialized as a nested element using its own XML serialization
    ''' metadata, and passing Nothing sends a nil element rather than omitting it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwareGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareGroupName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties)
        Me.Invoke("SetSoftwareGroupByName", New Object() {sessionId, softwareGroupName, setSoftwareGroupProperties})
    End Sub
    
    Public Function BeginSetSoftwareGroupByName(ByVal sessionId As String, ByVal softwareGroupName As String, ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwareGroupByName", New Object() {sessionId, softwareGroupName, setSoftwareGroupProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of a call started by BeginSetSoftwareGroupByName, even though no value
    ''' is returned.
    ''' </summary>
    Public Sub EndSetSoftwareGroupByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub SetSoftwareGroupByNameAsync(ByVal sessionId As String, ByVal softwareGroupName As String, ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties)
        Me.SetSoftwareGroupByNameAsync(sessionId, softwareGroupName, setSoftwareGroupProperties, Nothing)
    End Sub
    
    Public Overloads Sub SetSoftwareGroupByNameAsync(ByVal sessionId As String, ByVal softwareGroupName As String, ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties, ByVal userState As Object)
        If (Me.SetSoftwareGroupByNameOperationCompleted Is Nothing) Then
            Me.SetSoftwareGroupByNameOperationCompleted = AddressOf Me.OnSetSoftwareGroupByNameOperationCompleted
        End If
        Me.InvokeAsync("SetSoftwareGroupByName", New Object() {sessionId, softwareGroupName, setSoftwareGroupProperties}, Me.SetSoftwareGroupByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwareGroupByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwareGroupByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetSoftwareGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes six arguments, two of which are string arrays (unitGroupIds and unitIds) encoded like
    ''' the group name lists with stringElements items. The reply's softwareJobId element becomes
    ''' the return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateInstallSoftwareJobResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJob2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createInstallSoftwareJobOrderProperties As CreateInstallSoftwareJobOrderProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarejobContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitIds() As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' Six-slot argument array. Its order, including softwarejobContainerId before the two id
        ' arrays, must stay aligned with the method signature, since values are bound by position.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJob2", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties, softwarejobContainerId, unitGroupIds, unitIds})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateInstallSoftwareJob2(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderProperties As CreateInstallSoftwareJobOrderProperties, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateInstallSoftwareJob2", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties, softwarejobContainerId, unitGroupIds, unitIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the softwareJobId string from element 0 of the EndInvoke results; a nil reply
    ''' becomes Nothing.
    ''' </summary>
    Public Function EndCreateInstallSoftwareJob2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateInstallSoftwareJob2Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderProperties As CreateInstallSoftwareJobOrderProperties, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String)
        Me.CreateInstallSoftwareJob2Async(sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties, softwarejobContainerId, unitGroupIds, unitIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Only the seven-argument overload registers the completion callback; the six-argument
    ''' overload delegates here with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CreateInstallSoftwareJob2Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderProperties As CreateInstallSoftwareJobOrderProperties, ByVal softwarejobContainerId As String, ByVal unitGroupIds() As String, ByVal unitIds() As String, ByVal userState As Object)
        If (Me.CreateInstallSoftwareJob2OperationCompleted Is Nothing) Then
            Me.CreateInstallSoftwareJob2OperationCompleted = AddressOf Me.OnCreateInstallSoftwareJob2OperationCompleted
        End If
        Me.InvokeAsync("CreateInstallSoftwareJob2", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderProperties, softwarejobContainerId, unitGroupIds, unitIds}, Me.CreateInstallSoftwareJob2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateInstallSoftwareJob2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateInstallSoftwareJob2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed CreateInstallSoftwareJob2CompletedEventArgs, which receives the
            ' results array so that the job identifier reaches handlers.
            RaiseEvent CreateInstallSoftwareJob2Completed(Me, New CreateInstallSoftwareJob2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
